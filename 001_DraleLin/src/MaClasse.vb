Option Explicit

Imports System
Imports System.Web.Mail
Imports System.Text
Imports System.Diagnostics
Imports System.Resources
Imports Microsoft.Win32

''' <summary>
''' Groups window-placement helpers, help and browser launching, registry access, a trial and
''' registration check and a character-shift cipher. Most methods handle their own errors the same
''' way: they catch the error, build a message from txt_Erreur plus Err.Description, and show it in
''' a box titled with NomApplication instead of rethrowing.
''' </summary>
Public Class MaClasse

    ''' <summary>
    ''' Access level set by VérifierEnregistrement: "Illimité" when the stored number matches Passe,
    ''' "Essais" in the first 30 days without a number, and "Restreint" otherwise.
    ''' </summary>
    Public Droit As String
    ''' <summary>
    ''' Should be set before other calls, since it titles every message box, names the help file and
    ''' the Run value, and forms a segment of the registry path that holds the trial date and
    ''' registration.
    ''' </summary>
    Public NomApplication As String
    ''' <summary>
    ''' Only read by APropos, which passes it to the about form.
    ''' </summary>
    Public NumVersion As String
    ''' <summary>
    ''' Root hive chosen by TypeRegistry and then used late-bound by the key methods; each registry
    ''' method calls TypeRegistry first and relies on that call having set this shared field.
    ''' </summary>
    Private MyRegistryObject As Object

    Public Sub Connect()

        Dim Msg As String = ""

        Try
            Dim MonURL As String = "http://www.auteur.example"
            ' Process.Start with a URL opens it in the default browser; a failure is turned into a
            ' message that the Finally block shows.
            Process.Start(MonURL)
        Catch
            Msg = txt_Erreur("msgNavigateur") & vbLf & Err.Description
        Finally
            If Msg <> "" Then
                MessageBox.Show(Msg, NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try


    End Sub

    'Permet de faire dispararitre le cadre de l'élastique sur les bordures de l'écran
    Public Sub Magnétique(ByVal frm As Form, ByVal magnet As Integer)

        ' Snaps the form to a screen edge when it comes within magnet pixels of it; with magnet
        ' 20, a form at Left 12 jumps to 0.
        Dim Zone As Rectangle

        ' A failing statement is skipped and the next one runs, so one bad property access does
        ' not stop the other edge checks.
        On Error Resume Next

        'Magnétisme à gauche et en haut
        If frm.Left < magnet Then frm.Left = 0
        If frm.Top < magnet Then frm.Top = 0

        'Magnétisme à droite
        If frm.Width + frm.Left > _
        SystemInformation.PrimaryMonitorSize.Width - magnet Then
            ' The test uses the full primary monitor size, but the new position comes from the
            ' working area width. Example: monitor width 1920, form width 400, magnet 20, Left
            ' 1510 gives a right edge of 1910 > 1900, so Left becomes WorkingArea.Width - 400.
            Zone = SystemInformation.WorkingArea
            frm.Left = Zone.Width - frm.Width
        End If

        'Magnétisme en bas
        If frm.Height + frm.Top > _
        SystemInformation.PrimaryMonitorSize.Height - magnet Then
            ' Same rule vertically: the form's bottom is placed at the working area height.
            Zone = SystemInformation.WorkingArea
            frm.Top = Zone.Height - frm.Height
        End If

    End Sub
    'Permet d'éviter que l'on perde la fenêtre
    Public Sub ReLocalise(ByVal frm As Form)

        'Problème de taille de la fenêtre
        If frm.Top < 0 Then
            frm.Top = 0
        End If
        ' Only a form whose top lies entirely below the working area is moved back; one that is
        ' merely partly off the bottom is left alone. With working height 1040 and form height
        ' 300, Top 1100 becomes 740.
        If frm.Top > My.Computer.Screen.WorkingArea.Height Then
            frm.Top = My.Computer.Screen.WorkingArea.Height - frm.Height
        End If

        If frm.Left < 0 Then
            frm.Left = 0
        End If
        ' Same rule horizontally: a form starting past the right edge is pulled back so its right
        ' side meets the working area width.
        If frm.Left > My.Computer.Screen.WorkingArea.Width Then
            frm.Left = My.Computer.Screen.WorkingArea.Width - frm.Width
        End If

    End Sub

    Public Sub AppelAide(ByVal Moi As System.Windows.Forms.Form)

        Dim erreur As String = ""

        ' Opens the compiled help file named after the application, so NomApplication "Outil"
        ' looks for "Outil.chm"; a failure is reported with the msgAide text.
        Try
            'Affichage de l'aide
            Help.ShowHelp(Moi, NomApplication & ".chm")
        Catch
            erreur = txt_Erreur("msgAide") & vbLf & Err.Description
        Finally
            If erreur <> "" Then
                MessageBox.Show(erreur, NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try


    End Sub

    'Récupère les erreurs
    Function txt_Erreur(ByVal msg As String) As String

        ' Looks the name up in the shared message table first, and falls back to the class's own
        ' table only when the first has no string for it; both tables are found through the
        ' assembly holding frmPropos.
        Dim Erreur As ResourceManager = New ResourceManager("DraleLin.MsgCommuns", GetType(frmPropos).Assembly)
        If Erreur.GetString(msg) Is Nothing Then Erreur = New ResourceManager("DraleLin.MsgMaClasse", GetType(frmPropos).Assembly)
        ' Returns Nothing when neither table has the name, so the caller's message then holds only
        ' a line break and Err.Description.
        Return Erreur.GetString(msg)

    End Function

    'Met l'adresse de l'application dans la clé de démarrage des appli à la mise sous tension du pc
    Public Sub EcrireAuDémarage()

        Dim erreur As String = ""

        Try
            Dim AppliRegKey As RegistryKey
            Dim objKey As String

            ' The per-user Run key: Windows starts each program listed there when this user logs
            ' on.
            objKey = "Software\Microsoft\Windows\CurrentVersion\Run"

            'Accès à une section de la base de registres
            AppliRegKey = Registry.CurrentUser.OpenSubKey(objKey, True)
            ' The value name is NomApplication and the data is the running executable's full path,
            ' so writing again overwrites the same entry.
            AppliRegKey.SetValue(NomApplication, Application.ExecutablePath)
            AppliRegKey.Close()

        Catch
            erreur = txt_Erreur("msgSauvegardeRegistre") & vbLf & Err.Description
        Finally
            If erreur <> "" Then
                MessageBox.Show(erreur, NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try


    End Sub
    'efface l'adresse de l'application dans la clé de démarrage des appli à la mise sous tension du pc
    Public Sub EffaceAuDémarage()
        Dim objKey As String
        Dim erreur As String = ""
        Dim AppliRegKey As RegistryKey

        objKey = "Software\Microsoft\Windows\CurrentVersion\Run"

        Try
            'Accès à une section de la base de registres
            AppliRegKey = Registry.CurrentUser.OpenSubKey(objKey, True)
            ' The True argument makes a missing value an error, which the catch reports with
            ' msgEffaceRegistre.
            AppliRegKey.DeleteValue(NomApplication, True)
            AppliRegKey.Close()

        Catch
            erreur = txt_Erreur("msgEffaceRegistre") & vbLf & Err.Description
        Finally
            If erreur <> "" Then
                MessageBox.Show(erreur, NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try

    End Sub
    ''' <summary>
    ''' Maps a hive name to the matching Registry root and stores it in MyRegistryObject; a name
    ''' matching no case leaves the field as it was, which is Nothing on the first call.
    ''' </summary>
    Private Function TypeRegistry(ByVal TypeReg As String)
        Dim erreur As String = ""
        Try
            Select Case TypeReg
                Case "ClassesRoot"
                    MyRegistryObject = Registry.ClassesRoot
                Case "CurrentConfig"
                    MyRegistryObject = Registry.CurrentConfig
                Case "CurrentUser"
                    MyRegistryObject = Registry.CurrentUser
                Case "DynData"
                    MyRegistryObject = Registry.DynData
                Case "LocalMachine"
                    MyRegistryObject = Registry.LocalMachine
                Case "PerformanceData"
                    MyRegistryObject = Registry.PerformanceData
                Case "Users"
                    MyRegistryObject = Registry.Users
            End Select
        Catch
            erreur = txt_Erreur("msgSection") & vbLf & Err.Description
        Finally
            If erreur <> "" Then
                MessageBox.Show(erreur, NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try

        ' The callers shown ignore this return value and read MyRegistryObject directly.
        Return MyRegistryObject
    End Function

    'Récupère une valeur dans le registre
    Public Function LireClef(ByVal TypeReg As String, ByVal Clef As String) As String

        'Paramètres assurant la compatibilité avec le registre
        'TypeReg : string contenant la section du registre recherchée
        'Clef: string contenant la clef du registre pour les données
        Dim AppliResult As String = ""
        ' Declared As Object, so calls on it and on MyRegistryObject are bound at run time.
        Dim AppliClefRegKey As Object
        Dim Erreur As String = ""

        Try
            ' Clef is a key path ending in a value name. For "Software\A\B\Val", the key
            ' "Software\A\B" is opened read-only and the value "Val" is read from it, giving ""
            ' when that value is absent.
            TypeRegistry(TypeReg)

            'Accès à une section de la base de registres
            AppliClefRegKey = MyRegistryObject.OpenSubKey(GetKeyFromString(Clef), False)
            'Lire une valeur
            AppliResult = AppliClefRegKey.GetValue(GetSubKeyFromString(Clef), "")
            'Fermer la section
            AppliClefRegKey.Close()

        Catch
        Finally
            ' Erreur is never assigned in this method, so any failure, including a missing key,
            ' ends silently with the result still "".
            If Erreur <> "" Then
                MessageBox.Show(Erreur, NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try

        Return AppliResult

    End Function

    'Crée une clef
    Public Sub CréerClef(ByVal TypeReg As String, ByVal Clef As String)

        Dim Erreur As String = ""

        Try

            ' CreateSubKey opens the key if it exists and otherwise creates every missing level of
            ' the path; the returned key is closed at once.
            TypeRegistry(TypeReg)

            'Accès à une section de la base de registres
            MyRegistryObject.CreateSubKey(Clef).Close()

        Catch
            Erreur = txt_Erreur("msgCréerClef") & vbLf & Err.Description
        Finally
            If Erreur <> "" Then
                MessageBox.Show(Erreur, NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try


    End Sub
    ''' <summary>
    ''' Writes ValClef as a string value named by the last segment of Clef, in the key given by the
    ''' rest. That key must already exist, which is why DuréeUtilisation calls CréerClef first.
    ''' </summary>
    Public Sub CréerValClef(ByVal TypeReg As String, ByVal Clef As String, ByVal ValClef As String)

        Dim Erreur As String = ""
        Dim AppliClefRegKey As Object

        Try

            TypeRegistry(TypeReg)

            'Accès à une section de la base de registres
            AppliClefRegKey = MyRegistryObject.OpenSubKey(GetKeyFromString(Clef), True)
            'Ecrire une valeur
            AppliClefRegKey.SetValue(GetSubKeyFromString(Clef), ValClef)
            'Fermer la section
            AppliClefRegKey.Close()

        Catch
            Erreur = txt_Erreur("msgCréerValClef") & vbLf & Err.Description
        Finally
            If Erreur <> "" Then
                MessageBox.Show(Erreur, NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try

    End Sub
    'Efface la valeur d'une clef
    Public Sub DétruireValClef(ByVal TypeReg As String, ByVal Clef As String)

        Dim Erreur As String = ""
        Dim AppliClefRegKey As Object

        Try

            ' Removes only the value named by the last segment of Clef, whereas DétruireArbre and
            ' DétruireClef take Clef as a key path as it stands.
            TypeRegistry(TypeReg)

            'Accès à une section de la base de registres
            AppliClefRegKey = MyRegistryObject.OpenSubKey(GetKeyFromString(Clef), True)
            'Effacer la valeur de la clef
            AppliClefRegKey.DeleteValue(GetSubKeyFromString(Clef))
            'Fermer la section
            AppliClefRegKey.Close()

        Catch
            Erreur = txt_Erreur("msgEffValClef") & vbLf & Err.Description
        Finally
            If Erreur <> "" Then
                MessageBox.Show(Erreur, NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try

    End Sub
    'Efface une clef Arbre
    Public Sub DétruireArbre(ByVal TypeReg As String, ByVal Clef As String)

        Dim Erreur As String = ""

        Try

            ' Deletes the key together with everything beneath it.
            TypeRegistry(TypeReg)

            'Effacer la sous-clef donnée par la Class et toutes ses sous-clefs
            MyRegistryObject.DeleteSubKeyTree(Clef)

        Catch
            Erreur = txt_Erreur("msgEffArbre") & vbLf & Err.Description
        Finally
            If Erreur <> "" Then
                MessageBox.Show(Erreur, NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try

    End Sub
    'Efface une clef 
    Public Sub DétruireClef(ByVal TypeReg As String, ByVal Clef As String)

        Dim Erreur As String = ""

        Try

            ' DeleteSubKey fails on a key that still has subkeys, and that failure is reported
            ' with msgEffClef; DétruireArbre removes a whole branch.
            TypeRegistry(TypeReg)

            'Effacer la sous-clef donnée par la Class
            MyRegistryObject.DeleteSubKey(Clef)

        Catch
            Erreur = txt_Erreur("msgEffClef") & vbLf & Err.Description
        Finally
            If Erreur <> "" Then
                MessageBox.Show(Erreur, NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try

    End Sub
    Private Function GetKeyFromString(ByVal KeyString As String)

        Dim Erreur As String = ""
        Dim i As Integer
        Try
            ' InStrRev gives the 1-based position of the last backslash, or 0 when there is none,
            ' in which case the whole string is treated as the key.
            i = InStrRev(KeyString, "\")        ' Find position of substring.
            If i = 0 Then
                GetKeyFromString = KeyString
            Else
                ' Everything before the last backslash: "A\B\C" gives "A\B", and "A\B\" also gives
                ' "A\B".
                GetKeyFromString = Left(KeyString, i - 1)       ' Get Left substring.
            End If
        Catch
            Erreur = txt_Erreur("msgLect") & vbLf & Err.Description
        Finally
            If Erreur <> "" Then
                MessageBox.Show(Erreur, NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try

    End Function

    Private Function GetSubKeyFromString(ByVal KeyString As String)
        Dim Erreur As String = ""
        Dim i As Integer


        Try
            i = InStrRev(KeyString, "\")        ' Find position of substring.
            If i = 0 Then
                GetSubKeyFromString = KeyString
            Else
                ' Everything after the last backslash: "A\B\C" gives "C", while a trailing
                ' backslash gives "", which names the key's default value.
                GetSubKeyFromString = Right(KeyString, Len(KeyString) - i) ' Get Right substring.
            End If
        Catch
            Erreur = txt_Erreur("msgLect") & vbLf & Err.Description
        Finally
            If Erreur <> "" Then
                MessageBox.Show(Erreur, NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try

    End Function


    ''' <summary>
    ''' Returns the number of calendar days since the first recorded use, which is stored encrypted
    ''' under LocalMachine in a path built from NomApplication.
    ''' </summary>
    Public Function DuréeUtilisation() As Integer

        Dim Nom As String
        Dim TypeReg As String = "LocalMachine"
        Dim DatePremUtil As Date
        Dim resultClef As String
        Dim ResultDate As Integer

        Nom = "Software\GalleLin\" & NomApplication & "\"

        Try

            resultClef = LireClef(TypeReg, Nom & "PremUtilisation")
            ' On first run the value is missing, so LireClef returns "" and decrypter returns "".
            ' Converting "" to a Date then throws, and that exception is what sends control to the
            ' first-use branch.
            DatePremUtil = decrypter(resultClef, 1106)

        Catch
            ' Saves the current moment: Now is converted to text, shifted by crypter with key
            ' 1106, and written once the key path has been created.
            DatePremUtil = Now()
            resultClef = crypter(Now(), 1106)
            CréerClef(TypeReg, Nom)
            CréerValClef(TypeReg, Nom & "PremUtilisation", resultClef)

        Finally
            ' Runs on both paths, and compares dates only, not times. On first use both dates are
            ' today, giving 0; a first use 12 days ago gives 12 at any time of day.
            ResultDate = DateDiff(DateInterval.Day, DatePremUtil.Date(), Now.Date())
        End Try

        Return ResultDate

    End Function
    Public Function VérifierEnregistrement() As String

        Dim Nom As String
        Dim TypeReg As String = "LocalMachine"
        Dim Erreur As String = ""
        Dim resultUser As String
        Dim resultClefUSer As String
        Dim result As String = ""

        Nom = "Software\GalleLin\" & NomApplication & "\"

        Try
            'Lecture des clefs
            resultUser = LireClef(TypeReg, Nom & "NomUtilisateur")
            resultClefUSer = LireClef(TypeReg, Nom & "NumEnregistrement")

            ' The stored number must equal Passe applied to NomApplication followed by the stored
            ' user name, so application "Outil" and user "U" expect Passe("OutilU").
            If resultClefUSer = Passe(NomApplication & resultUser) Then
                Droit = "Illimité"
            ElseIf resultClefUSer = "" Then
                ' With no number stored, day 30 still gives "Essais" and day 31 gives "Restreint".
                If DuréeUtilisation() > 30 Then
                    Droit = "Restreint"
                Else
                    Droit = "Essais"
                End If
            Else
                Droit = "Restreint"
                ' A number that is present but wrong also restricts access and queues the
                ' msgCopyright notice, which the Finally block shows with an information icon.
                Erreur = txt_Erreur("msgCopyright") & vbLf & Err.Description
            End If

            result = Droit

        Catch
            Erreur = txt_Erreur("msgLextEnregistr") & vbLf & Err.Description
        Finally
            If Erreur <> "" Then
                MessageBox.Show(Erreur, NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try

        Return result

    End Function
    ''' <summary>
    ''' Builds a registration number as four groups of four hexadecimal digits joined by "-", each
    ''' group being a running hash over the character codes of Nom.
    ''' </summary>
    Public Function Passe(ByVal Nom As String) As String

        Dim erreur As String = ""
        Dim NumEnregistrerement As String = ""
        Dim ResultLong As Long
        Dim i As Integer

        Try

            ' First group: going forward, multiply by 10 and add each code. The mod 65500 after
            ' every step keeps the value below 65500, so its hex form stays within four digits and
            ' the next multiply stays within Long.
            ResultLong = 0
            For i = 1 To Len(Nom)
                'Formule de calcul
                ResultLong = (ResultLong * 10) + Asc(Mid(Nom, i, 1))
                ResultLong = (ResultLong Mod 65500)
            Next i

            NumEnregistrerement = QuatreChiffres(Hex(ResultLong)) & "-"  'Passe en hexa

            'Calcul de la deuxième clef
            ResultLong = 0
            ' Second group: going forward over adjacent pairs, add the product of the two codes. A
            ' one-character Nom has no pairs and gives "0000".
            For i = 1 To Len(Nom) - 1
                'Formule de calcul
                ResultLong = ((ResultLong * 10) + (Asc(Mid(Nom, i, 1)) * Asc(Mid(Nom, i + 1, 1))))
                ResultLong = (ResultLong Mod 65500)
            Next i
            NumEnregistrerement = NumEnregistrerement & QuatreChiffres(Hex(ResultLong)) & "-" 'Passe en hexa

            'Calcul de la troisième clef
            ResultLong = 0
            ' Third group: the first formula run from the last character back to the first.
            For i = 0 To Len(Nom) - 1
                ResultLong = ((ResultLong * 10) + Asc(Mid(Nom, Len(Nom) - i, 1)))
                ResultLong = (ResultLong Mod 65500)
            Next i
            NumEnregistrerement = NumEnregistrerement & QuatreChiffres(Hex(ResultLong)) & "-" 'Passe en hexa


            'Calcul de la quatrième clef
            ResultLong = 0
            ' Fourth group: the pair products taken backwards. For Nom "AB" (codes 65 and 66) the
            ' four groups come to 716, 4290, 725 and 4290, so the result is "02CC-10C2-02D5-10C2".
            For i = 0 To Len(Nom) - 2
                ResultLong = ((ResultLong * 10) + (Asc(Mid(Nom, Len(Nom) - i, 1)) * Asc(Mid(Nom, Len(Nom) - i - 1, 1))))
                ResultLong = (ResultLong Mod 65500)
            Next i

            NumEnregistrerement = NumEnregistrerement & QuatreChiffres(Hex(ResultLong)) 'Passe en hexa


        Catch
            erreur = txt_Erreur("msgNumEnregistr") & vbLf & Err.Description
        Finally
            If erreur <> "" Then
                MessageBox.Show(erreur, NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try

        Return NumEnregistrerement

    End Function
    ''' <summary>
    ''' Left-pads with zeros to four characters: the loop runs 4 − Len times, so "2CC" becomes
    ''' "02CC", and input of four or more characters is kept as it is.
    ''' </summary>
    Private Function QuatreChiffres(ByVal Entree As String) As String
        Dim erreur As String = ""
        Dim WK As String = ""
        Try

            WK = Entree
            For i As Integer = Len(Entree) To 3
                WK = "0" & WK
            Next i

        Catch
            erreur = txt_Erreur("msgNumEnregistr") & vbLf & Err.Description
        Finally
            If erreur <> "" Then
                MessageBox.Show(erreur, NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try

        Return WK
    End Function

    ''' <summary>
    ''' Shifts each character code up by the code of a digit of cle, cycling through the digits;
    ''' decrypter must be given the same cle.
    ''' </summary>
    Public Function crypter(ByVal msgclair As String, ByVal cle As Integer) As String
        'Message à chiffrer
        Dim erreur As String = ""
        Dim msgcrypt As String = ""
        Dim i, j, z, a As Integer
        Dim Caractere As String
        Try
            a = Len(msgclair)
            ' Len of an Integer gives its size, 4, while Mid reads cle as decimal text, so with
            ' key 1106 the shifts cycle through the codes of "1", "1", "0" and "6".
            z = Len(cle)

            i = 1 'Parcourir le message
            j = 1 'Parcourir la clé
            Do While (i <= a) 'Aller jusqu'à la fin du message
                If j > z Then j = 1 'Boucler dans la clé
                Caractere = Mid(msgclair, i, 1)
                ' These accented letters are replaced before shifting, so decrypting gives back
                ' the plain letter: "é" returns as "e".
                Select Case Caractere
                    Case "à"
                        Mid(msgclair, i, 1) = "a"
                    Case "ç"
                        Mid(msgclair, i, 1) = "c"
                    Case "é"
                        Mid(msgclair, i, 1) = "e"
                    Case "è"
                        Mid(msgclair, i, 1) = "e"
                    Case "ê"
                        Mid(msgclair, i, 1) = "e"
                    Case "ë"
                        Mid(msgclair, i, 1) = "e"
                    Case "ù"
                        Mid(msgclair, i, 1) = "u"
                End Select
                ' Example: "A" (65) in the first position plus "1" (49) gives Chr(114), which is
                ' "r".
                msgcrypt = msgcrypt & Chr(Asc(Mid(msgclair, i, 1)) + Asc(Mid(cle, j, 1)))
                i = i + 1
                j = j + 1
            Loop
        Catch
            erreur = txt_Erreur("msgCrypt") & vbLf & Err.Description
        Finally
            If erreur <> "" Then
                MessageBox.Show(erreur, NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try

        Return msgcrypt

    End Function

    ''' <summary>
    ''' Inverse of crypter: it subtracts the same cycling digit codes, so "r" in the first position
    ''' with key 1106 gives back "A".
    ''' </summary>
    Public Function decrypter(ByVal msgcrypt As String, ByVal cle As Integer) As String
        'Message à déchiffrer
        Dim erreur As String = ""
        Dim msgclair As String = ""
        Dim x, y, l, m As Integer
        Try
            l = Len(msgcrypt)
            m = Len(cle)

            x = 1 'Parcourir le message
            y = 1 'Parcourir la clé
            Do While (x <= l) 'Aller jusqu'à la fin du message
                If y > m Then y = 1
                msgclair = msgclair & Chr(Asc(Mid(msgcrypt, x, 1)) - Asc(Mid(cle, y, 1)))
                x = x + 1
                y = y + 1
            Loop
        Catch
            erreur = txt_Erreur("msgDéCrypt") & vbLf & Err.Description
        Finally
            If erreur <> "" Then
                MessageBox.Show(erreur, NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try

        Return msgclair

    End Function

    'Affichage de la forme frmPropos
    Public Function APropos(ByVal Etat As Integer) As Boolean

        ' Failing statements are skipped, so the method still reaches a Return.
        On Error Resume Next

        Dim Formpropos As New frmPropos

        'Modification des variables globales
        With Formpropos

            'Remplissage de la première page de la formpropos et affichage de la deuxième si .tb.selectedindex est différent de O
            .NomApplication = NomApplication
            .NumVersion = NumVersion
            ' Etat chooses the tab page shown first, where 0 is the first page.
            .tb.SelectedIndex = Etat
            .ShowDialog()

            ' True only when the dialog closes with OK; any other way of closing returns False.
            If .DialogResult = DialogResult.OK Then
                Return True
            End If
        End With

        Return False

    End Function
    'Iniitialise les valeurs de l'astuce du jour
    Public Function Astuce(ByVal Afftip As Boolean, ByVal Tips As Collection) As Boolean

        ' Statements that fail are skipped, so a bad tip does not stop the dialog from showing.
        On Error Resume Next
        Dim FormAstuce As New frmTip()

        FormAstuce.chkLireAuDemarage.Checked = Afftip
        FormAstuce.NomApplication = NomApplication

        ' Tips is a 1-based VB Collection, hence the loop from 1 to Count.
        For i As Integer = 1 To Tips.Count
            FormAstuce.Tips.Add(Tips(i))
        Next

        FormAstuce.ShowDialog()
        ' Returns the checkbox as the user left it, so the caller can store whether tips show at
        ' startup.
        If FormAstuce.chkLireAuDemarage.Checked Then Return True

        Return False

    End Function

End Class
