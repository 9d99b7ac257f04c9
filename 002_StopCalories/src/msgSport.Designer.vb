Option Strict On
Option Explicit On


'''<summary>
'''  Une classe de ressource fortement typée destinée, entre autres, à la consultation des chaînes localisées.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
Friend Class msgSport
    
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
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("StopCalories.msgSport", GetType(msgSport).Assembly)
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
    
    Friend Shared ReadOnly Property _1() As String
        Get
            Return ResourceManager.GetString("1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _10() As String
        Get
            Return ResourceManager.GetString("10", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _11() As String
        Get
            Return ResourceManager.GetString("11", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _12() As String
        Get
            Return ResourceManager.GetString("12", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _13() As String
        Get
            Return ResourceManager.GetString("13", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _14() As String
        Get
            Return ResourceManager.GetString("14", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _15() As String
        Get
            Return ResourceManager.GetString("15", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _16() As String
        Get
            Return ResourceManager.GetString("16", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _17() As String
        Get
            Return ResourceManager.GetString("17", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _18() As String
        Get
            Return ResourceManager.GetString("18", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _19() As String
        Get
            Return ResourceManager.GetString("19", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _2() As String
        Get
            Return ResourceManager.GetString("2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _20() As String
        Get
            Return ResourceManager.GetString("20", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _21() As String
        Get
            Return ResourceManager.GetString("21", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _22() As String
        Get
            Return ResourceManager.GetString("22", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _23() As String
        Get
            Return ResourceManager.GetString("23", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _24() As String
        Get
            Return ResourceManager.GetString("24", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _25() As String
        Get
            Return ResourceManager.GetString("25", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _26() As String
        Get
            Return ResourceManager.GetString("26", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _27() As String
        Get
            Return ResourceManager.GetString("27", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _28() As String
        Get
            Return ResourceManager.GetString("28", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _3() As String
        Get
            Return ResourceManager.GetString("3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _4() As String
        Get
            Return ResourceManager.GetString("4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _5() As String
        Get
            Return ResourceManager.GetString("5", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _6() As String
        Get
            Return ResourceManager.GetString("6", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _7() As String
        Get
            Return ResourceManager.GetString("7", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _8() As String
        Get
            Return ResourceManager.GetString("8", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property _9() As String
        Get
            Return ResourceManager.GetString("9", resourceCulture)
        End Get
    End Property
End Class
