<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
 Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
Friend Class MsgAPropos
    
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend Sub New()
        MyBase.New
    End Sub
    
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("DraleLin.MsgAPropos", GetType(MsgAPropos).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property
    
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set
            resourceCulture = value
        End Set
    End Property
    
    Friend Shared ReadOnly Property hlpAnnul() As String
        Get
            Return ResourceManager.GetString("hlpAnnul", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property hlpApropos() As String
        Get
            Return ResourceManager.GetString("hlpApropos", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property hlpClef() As String
        Get
            Return ResourceManager.GetString("hlpClef", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property hlpEcrire() As String
        Get
            Return ResourceManager.GetString("hlpEcrire", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property hlpEnregistre() As String
        Get
            Return ResourceManager.GetString("hlpEnregistre", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property hlpLicence() As String
        Get
            Return ResourceManager.GetString("hlpLicence", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property hlpOk() As String
        Get
            Return ResourceManager.GetString("hlpOk", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property hlpPourquoi() As String
        Get
            Return ResourceManager.GetString("hlpPourquoi", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property hlpProduit() As String
        Get
            Return ResourceManager.GetString("hlpProduit", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property hlpSystème() As String
        Get
            Return ResourceManager.GetString("hlpSystème", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property hlpUtilis() As String
        Get
            Return ResourceManager.GetString("hlpUtilis", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property hlpVisite() As String
        Get
            Return ResourceManager.GetString("hlpVisite", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Inconnu() As String
        Get
            Return ResourceManager.GetString("Inconnu", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgActived() As String
        Get
            Return ResourceManager.GetString("msgActived", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgClosing() As String
        Get
            Return ResourceManager.GetString("msgClosing", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgDroit() As String
        Get
            Return ResourceManager.GetString("msgDroit", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgEnvironement() As String
        Get
            Return ResourceManager.GetString("msgEnvironement", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgEnvMail() As String
        Get
            Return ResourceManager.GetString("msgEnvMail", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgErrMail() As String
        Get
            Return ResourceManager.GetString("msgErrMail", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgInternatinnal() As String
        Get
            Return ResourceManager.GetString("msgInternatinnal", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgLangue() As String
        Get
            Return ResourceManager.GetString("msgLangue", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgLicence() As String
        Get
            Return ResourceManager.GetString("msgLicence", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgLoad() As String
        Get
            Return ResourceManager.GetString("msgLoad", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgM4car() As String
        Get
            Return ResourceManager.GetString("msgM4car", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgMerci() As String
        Get
            Return ResourceManager.GetString("msgMerci", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgMiseAJour() As String
        Get
            Return ResourceManager.GetString("msgMiseAJour", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgNavigateur() As String
        Get
            Return ResourceManager.GetString("msgNavigateur", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgQuit() As String
        Get
            Return ResourceManager.GetString("msgQuit", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgValid() As String
        Get
            Return ResourceManager.GetString("msgValid", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolAnnul() As String
        Get
            Return ResourceManager.GetString("toolAnnul", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolApropos() As String
        Get
            Return ResourceManager.GetString("toolApropos", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolClef() As String
        Get
            Return ResourceManager.GetString("toolClef", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolEcrire() As String
        Get
            Return ResourceManager.GetString("toolEcrire", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolEnregistre() As String
        Get
            Return ResourceManager.GetString("toolEnregistre", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolLicence() As String
        Get
            Return ResourceManager.GetString("toolLicence", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolNom() As String
        Get
            Return ResourceManager.GetString("toolNom", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolNumEnrg() As String
        Get
            Return ResourceManager.GetString("toolNumEnrg", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolOK() As String
        Get
            Return ResourceManager.GetString("toolOK", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolPourquoi() As String
        Get
            Return ResourceManager.GetString("toolPourquoi", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolProduit() As String
        Get
            Return ResourceManager.GetString("toolProduit", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolSysteme() As String
        Get
            Return ResourceManager.GetString("toolSysteme", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolUtilis() As String
        Get
            Return ResourceManager.GetString("toolUtilis", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolVisite() As String
        Get
            Return ResourceManager.GetString("toolVisite", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtA() As String
        Get
            Return ResourceManager.GetString("txtA", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtAd() As String
        Get
            Return ResourceManager.GetString("txtAd", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtAnnul() As String
        Get
            Return ResourceManager.GetString("txtAnnul", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtAPropos() As String
        Get
            Return ResourceManager.GetString("txtAPropos", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtAProposC() As String
        Get
            Return ResourceManager.GetString("txtAProposC", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtClef() As String
        Get
            Return ResourceManager.GetString("txtClef", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtDe() As String
        Get
            Return ResourceManager.GetString("txtDe", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtEcrire() As String
        Get
            Return ResourceManager.GetString("txtEcrire", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtEcrireC() As String
        Get
            Return ResourceManager.GetString("txtEcrireC", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtEnregistre() As String
        Get
            Return ResourceManager.GetString("txtEnregistre", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtEnregistreC() As String
        Get
            Return ResourceManager.GetString("txtEnregistreC", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtF() As String
        Get
            Return ResourceManager.GetString("txtF", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtH() As String
        Get
            Return ResourceManager.GetString("txtH", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtLicence() As String
        Get
            Return ResourceManager.GetString("txtLicence", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtLicenceA() As String
        Get
            Return ResourceManager.GetString("txtLicenceA", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtLicenceC() As String
        Get
            Return ResourceManager.GetString("txtLicenceC", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtNais() As String
        Get
            Return ResourceManager.GetString("txtNais", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtNomUtilis() As String
        Get
            Return ResourceManager.GetString("txtNomUtilis", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtNP() As String
        Get
            Return ResourceManager.GetString("txtNP", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtObjet() As String
        Get
            Return ResourceManager.GetString("txtObjet", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtOk() As String
        Get
            Return ResourceManager.GetString("txtOk", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtPourquoi() As String
        Get
            Return ResourceManager.GetString("txtPourquoi", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtPourquoiC() As String
        Get
            Return ResourceManager.GetString("txtPourquoiC", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtProduit() As String
        Get
            Return ResourceManager.GetString("txtProduit", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtPropriétés() As String
        Get
            Return ResourceManager.GetString("txtPropriétés", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtRem() As String
        Get
            Return ResourceManager.GetString("txtRem", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtSexe() As String
        Get
            Return ResourceManager.GetString("txtSexe", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtSysteme() As String
        Get
            Return ResourceManager.GetString("txtSysteme", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtUtilis() As String
        Get
            Return ResourceManager.GetString("txtUtilis", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtValeurs() As String
        Get
            Return ResourceManager.GetString("txtValeurs", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtVisite() As String
        Get
            Return ResourceManager.GetString("txtVisite", resourceCulture)
        End Get
    End Property
End Class
