Imports System.Reflection
Imports Microsoft.Win32

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Outils des tests : démarrage de StopCalories comme le fait My.Application, réponses aux
' fenêtres modales, remise à zéro de l'essai dans le registre puis retour des valeurs trouvées.
Module Dialogues

    Public Const Cle As String = "Software\GalleLin\"

    ' Crée frmBase par OnCreateMainForm de My.Application, puis l'affiche (MyBase_Load).
    Function Demarrer() As StopCalories.frmBase
        Dim app As New StopCalories.My.MyApplication
        Dim t As Type = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase)
        t.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim frm = CType(t.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(app), StopCalories.frmBase)
        frm.Show()
        Return frm
    End Function

    ' Efface l'enregistrement et la date de première utilisation de l'application, et renvoie les
    ' valeurs trouvées (Nothing pour une absente) pour RemettreEssai. La clef reste : le registre de
    ' Mono ne rouvre pas une clef effacée puis recréée avec un "\" final.
    Function NouvelEssai(ByVal Application As String) As Dictionary(Of String, Object)
        Dim trouvees As New Dictionary(Of String, Object)
        Using clef As RegistryKey = Registry.LocalMachine.CreateSubKey(Cle & Application)
            For Each valeur As String In {"PremUtilisation", "NomUtilisateur", "NumEnregistrement"}
                trouvees(valeur) = clef.GetValue(valeur)
                clef.DeleteValue(valeur, False)
            Next
        End Using
        Return trouvees
    End Function

    ' Remet les valeurs que NouvelEssai avait trouvées ; une valeur absente est effacée à nouveau.
    Sub RemettreEssai(ByVal Application As String, ByVal trouvees As Dictionary(Of String, Object))
        Using clef As RegistryKey = Registry.LocalMachine.CreateSubKey(Cle & Application)
            For Each valeur In trouvees
                If valeur.Value Is Nothing Then
                    clef.DeleteValue(valeur.Key, False)
                Else
                    clef.SetValue(valeur.Key, valeur.Value)
                End If
            Next
        End Using
    End Sub

    ' Texte d'une boîte de message (champ de la MessageBox de Mono), ou titre d'une autre fenêtre.
    Function Texte(ByVal f As Form) As String
        Dim champ As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If champ Is Nothing Then Return f.Text
        Return CStr(champ.GetValue(f))
    End Function

    ' Lance action et répond dans l'ordre à chaque fenêtre modale qu'elle ouvre ; une fenêtre de
    ' plus est fermée par Annuler, comme une fenêtre dont la réponse échoue (l'échec est relancé).
    ' Renvoie le texte de chaque fenêtre vue.
    Function Repondre(ByVal action As Action, ParamArray reponses() As Action(Of Form)) As List(Of String)
        Dim vues As New List(Of Form)
        Dim textes As New List(Of String)
        Dim echec As Exception = Nothing
        Dim minuterie As New Timer With {.Interval = 100}
        AddHandler minuterie.Tick, Sub()
                                        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                            If f.Modal AndAlso f.Visible AndAlso Not vues.Contains(f) Then
                                                vues.Add(f)
                                                textes.Add(Texte(f))
                                                ' Hors de Tick : Mono ne relance pas une minuterie pendant son Tick.
                                                Dim reponse As Action(Of Form) = If(vues.Count <= reponses.Length, reponses(vues.Count - 1), Annuler)
                                                f.BeginInvoke(Sub()
                                                                  Try
                                                                      reponse(f)
                                                                  Catch ex As Exception
                                                                      If echec Is Nothing Then echec = ex
                                                                      f.DialogResult = DialogResult.Cancel
                                                                  End Try
                                                              End Sub)
                                            End If
                                        Next
                                    End Sub
        minuterie.Start()
        Try
            action()
        Finally
            minuterie.Dispose()
        End Try
        If echec IsNot Nothing Then Throw New Exception("Réponse en échec", echec)
        Return textes
    End Function

    ' Réponses : Ok, ou Annuler.
    Public ReadOnly Ok As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.OK
    Public ReadOnly Annuler As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.Cancel

End Module
