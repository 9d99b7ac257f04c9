Imports System.Reflection
Imports Microsoft.Win32

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Outils des tests : démarrage de StopCalories comme le fait My.Application, réponses aux
' fenêtres modales et remise à zéro de l'essai dans le registre.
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

    ' Efface l'enregistrement et la date de première utilisation de l'application. La clef reste :
    ' le registre de Mono ne rouvre pas une clef effacée puis recréée avec un "\" final.
    Sub NouvelEssai(ByVal Application As String)
        Using clef As RegistryKey = Registry.LocalMachine.CreateSubKey(Cle & Application)
            For Each valeur As String In {"PremUtilisation", "NomUtilisateur", "NumEnregistrement"}
                clef.DeleteValue(valeur, False)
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
    ' plus est fermée par Annuler. Renvoie le texte de chaque fenêtre vue.
    Function Repondre(ByVal action As Action, ParamArray reponses() As Action(Of Form)) As List(Of String)
        Dim vues As New List(Of Form)
        Dim textes As New List(Of String)
        Dim minuterie As New Timer With {.Interval = 100}
        AddHandler minuterie.Tick, Sub()
                                        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                            If f.Modal AndAlso f.Visible AndAlso Not vues.Contains(f) Then
                                                vues.Add(f)
                                                textes.Add(Texte(f))
                                                If vues.Count <= reponses.Length Then
                                                    reponses(vues.Count - 1)(f)
                                                Else
                                                    f.DialogResult = DialogResult.Cancel
                                                End If
                                            End If
                                        Next
                                    End Sub
        minuterie.Start()
        Try
            action()
        Finally
            minuterie.Dispose()
        End Try
        Return textes
    End Function

    ' Réponse : Ok à une boîte de message.
    Public ReadOnly Ok As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.OK

End Module
