<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
 Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
Friend Class MsgMaClasse
    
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
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("DraleLin.MsgMaClasse", GetType(MsgMaClasse).Assembly)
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
    
    Friend Shared ReadOnly Property msg30Jours() As String
        Get
            Return ResourceManager.GetString("msg30Jours", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgAide() As String
        Get
            Return ResourceManager.GetString("msgAide", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgCopyright() As String
        Get
            Return ResourceManager.GetString("msgCopyright", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgCréerClef() As String
        Get
            Return ResourceManager.GetString("msgCréerClef", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgCréerValClef() As String
        Get
            Return ResourceManager.GetString("msgCréerValClef", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgCrypt() As String
        Get
            Return ResourceManager.GetString("msgCrypt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgDéCrypt() As String
        Get
            Return ResourceManager.GetString("msgDéCrypt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgEffaceRegistre() As String
        Get
            Return ResourceManager.GetString("msgEffaceRegistre", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgEffArbre() As String
        Get
            Return ResourceManager.GetString("msgEffArbre", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgEffClef() As String
        Get
            Return ResourceManager.GetString("msgEffClef", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgEffValClef() As String
        Get
            Return ResourceManager.GetString("msgEffValClef", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgLangue() As String
        Get
            Return ResourceManager.GetString("msgLangue", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgLect() As String
        Get
            Return ResourceManager.GetString("msgLect", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgLextEnregistr() As String
        Get
            Return ResourceManager.GetString("msgLextEnregistr", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgNavigateur() As String
        Get
            Return ResourceManager.GetString("msgNavigateur", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgNumEnregistr() As String
        Get
            Return ResourceManager.GetString("msgNumEnregistr", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgSauvegardeRegistre() As String
        Get
            Return ResourceManager.GetString("msgSauvegardeRegistre", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgSection() As String
        Get
            Return ResourceManager.GetString("msgSection", resourceCulture)
        End Get
    End Property
End Class
