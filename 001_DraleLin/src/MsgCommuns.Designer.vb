<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
 Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
Friend Class MsgCommuns
    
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
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("DraleLin.MsgCommuns", GetType(MsgCommuns).Assembly)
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
    
    Friend Shared ReadOnly Property msgAprpos() As String
        Get
            Return ResourceManager.GetString("msgAprpos", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgBtMail() As String
        Get
            Return ResourceManager.GetString("msgBtMail", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgClosing() As String
        Get
            Return ResourceManager.GetString("msgClosing", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgColle() As String
        Get
            Return ResourceManager.GetString("msgColle", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgCopie() As String
        Get
            Return ResourceManager.GetString("msgCopie", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgEnregistre() As String
        Get
            Return ResourceManager.GetString("msgEnregistre", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgInternatinnal() As String
        Get
            Return ResourceManager.GetString("msgInternatinnal", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgJours() As String
        Get
            Return ResourceManager.GetString("msgJours", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgLance() As String
        Get
            Return ResourceManager.GetString("msgLance", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgLireRegistre() As String
        Get
            Return ResourceManager.GetString("msgLireRegistre", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgLoad() As String
        Get
            Return ResourceManager.GetString("msgLoad", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgMiseAJour() As String
        Get
            Return ResourceManager.GetString("msgMiseAJour", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgModEnregistr() As String
        Get
            Return ResourceManager.GetString("msgModEnregistr", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgModRestr() As String
        Get
            Return ResourceManager.GetString("msgModRestr", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgPref() As String
        Get
            Return ResourceManager.GetString("msgPref", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgQuit() As String
        Get
            Return ResourceManager.GetString("msgQuit", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property msgSauvegardeRegistre() As String
        Get
            Return ResourceManager.GetString("msgSauvegardeRegistre", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtNE() As String
        Get
            Return ResourceManager.GetString("txtNE", resourceCulture)
        End Get
    End Property
End Class
