Option Strict On
Option Explicit On


'''<summary>
'''  Une classe de ressource fortement typée destinée, entre autres, à la consultation des chaînes localisées.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
Friend Class msgStopCalories
    
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
    Friend Sub New()
        MyBase.New
    End Sub
    
    '''<summary>
    '''  Retourne l'instance ResourceManager mise en cache utilisée par cette classe.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("StopCalories.msgStopCalories", GetType(msgStopCalories).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property
    
    '''<summary>
    '''  Remplace la propriété CurrentUICulture du thread actuel pour toutes
    '''  les recherches de ressources à l'aide de cette classe de ressource fortement typée.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set
            resourceCulture = value
        End Set
    End Property
    
    Friend Shared ReadOnly Property hlpCalcul() As String
        Get
            Return ResourceManager.GetString("hlpCalcul", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property hlpCanc() As String
        Get
            Return ResourceManager.GetString("hlpCanc", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property hlpDurée() As String
        Get
            Return ResourceManager.GetString("hlpDurée", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property hlpPoids() As String
        Get
            Return ResourceManager.GetString("hlpPoids", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property hlpSexe() As String
        Get
            Return ResourceManager.GetString("hlpSexe", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property hlpSport() As String
        Get
            Return ResourceManager.GetString("hlpSport", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property hlpVitesse() As String
        Get
            Return ResourceManager.GetString("hlpVitesse", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgAff() As String
        Get
            Return ResourceManager.GetString("msgAff", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgEnregistre() As String
        Get
            Return ResourceManager.GetString("msgEnregistre", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgErrCal() As String
        Get
            Return ResourceManager.GetString("msgErrCal", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgErreur() As String
        Get
            Return ResourceManager.GetString("msgErreur", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgRedemaragage() As String
        Get
            Return ResourceManager.GetString("msgRedemaragage", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolCalculer() As String
        Get
            Return ResourceManager.GetString("toolCalculer", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolCan() As String
        Get
            Return ResourceManager.GetString("toolCan", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolDurée() As String
        Get
            Return ResourceManager.GetString("toolDurée", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolPoids() As String
        Get
            Return ResourceManager.GetString("toolPoids", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolSexe() As String
        Get
            Return ResourceManager.GetString("toolSexe", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolSport() As String
        Get
            Return ResourceManager.GetString("toolSport", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolVitesse() As String
        Get
            Return ResourceManager.GetString("toolVitesse", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtAide() As String
        Get
            Return ResourceManager.GetString("txtAide", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtAprpos() As String
        Get
            Return ResourceManager.GetString("txtAprpos", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtCalcul() As String
        Get
            Return ResourceManager.GetString("txtCalcul", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtCalorie() As String
        Get
            Return ResourceManager.GetString("txtCalorie", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtDurée() As String
        Get
            Return ResourceManager.GetString("txtDurée", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtEnregistre() As String
        Get
            Return ResourceManager.GetString("txtEnregistre", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtFemme() As String
        Get
            Return ResourceManager.GetString("txtFemme", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtFichier() As String
        Get
            Return ResourceManager.GetString("txtFichier", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtHomme() As String
        Get
            Return ResourceManager.GetString("txtHomme", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtMail() As String
        Get
            Return ResourceManager.GetString("txtMail", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtNatation() As String
        Get
            Return ResourceManager.GetString("txtNatation", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtOutil() As String
        Get
            Return ResourceManager.GetString("txtOutil", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtOutilPref() As String
        Get
            Return ResourceManager.GetString("txtOutilPref", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtPoids() As String
        Get
            Return ResourceManager.GetString("txtPoids", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtQuit() As String
        Get
            Return ResourceManager.GetString("txtQuit", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtSport() As String
        Get
            Return ResourceManager.GetString("txtSport", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtStepper() As String
        Get
            Return ResourceManager.GetString("txtStepper", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtVitesse() As String
        Get
            Return ResourceManager.GetString("txtVitesse", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtWeb() As String
        Get
            Return ResourceManager.GetString("txtWeb", resourceCulture)
        End Get
    End Property
End Class
