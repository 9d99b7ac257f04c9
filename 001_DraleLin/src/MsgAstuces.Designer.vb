<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
 Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
Friend Class MsgAstuces
    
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
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("DraleLin.MsgAstuces", GetType(MsgAstuces).Assembly)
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
    
    Friend Shared ReadOnly Property hlpAide() As String
        Get
            Return ResourceManager.GetString("hlpAide", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property hlpAstuce() As String
        Get
            Return ResourceManager.GetString("hlpAstuce", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property hlpLire() As String
        Get
            Return ResourceManager.GetString("hlpLire", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property hlpNext() As String
        Get
            Return ResourceManager.GetString("hlpNext", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property hlpOk() As String
        Get
            Return ResourceManager.GetString("hlpOk", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property hlpPrev() As String
        Get
            Return ResourceManager.GetString("hlpPrev", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolAide() As String
        Get
            Return ResourceManager.GetString("toolAide", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolAstuce() As String
        Get
            Return ResourceManager.GetString("toolAstuce", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolLire() As String
        Get
            Return ResourceManager.GetString("toolLire", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolNext() As String
        Get
            Return ResourceManager.GetString("toolNext", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolOK() As String
        Get
            Return ResourceManager.GetString("toolOK", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property toolPrev() As String
        Get
            Return ResourceManager.GetString("toolPrev", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtAide() As String
        Get
            Return ResourceManager.GetString("txtAide", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtLire() As String
        Get
            Return ResourceManager.GetString("txtLire", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtNext() As String
        Get
            Return ResourceManager.GetString("txtNext", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtOk() As String
        Get
            Return ResourceManager.GetString("txtOk", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtPrev() As String
        Get
            Return ResourceManager.GetString("txtPrev", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property txtSavez() As String
        Get
            Return ResourceManager.GetString("txtSavez", resourceCulture)
        End Get
    End Property
End Class
