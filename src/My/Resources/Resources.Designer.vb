Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class AppStrings
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        Friend Sub New()
            MyBase.New()
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("PhotoOrganizerPro.cs", GetType(AppStrings).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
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
        
        Friend Shared ReadOnly Property CilovaSlozkaDialog() As String
            Get
                Return ResourceManager.GetString("CilovaSlozkaDialog", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InfoAnastaveniMenuItem() As String
            Get
                Return ResourceManager.GetString("InfoAnastaveniMenuItem", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property infoDropDownItem1() As String
            Get
                Return ResourceManager.GetString("infoDropDownItem1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property infoDropDownItem2() As String
            Get
                Return ResourceManager.GetString("infoDropDownItem2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property infoDropDownItem3() As String
            Get
                Return ResourceManager.GetString("infoDropDownItem3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property infoDropDownItem4() As String
            Get
                Return ResourceManager.GetString("infoDropDownItem4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property infoDropDownItem5() As String
            Get
                Return ResourceManager.GetString("infoDropDownItem5", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property infoDropDownItem6() As String
            Get
                Return ResourceManager.GetString("infoDropDownItem6", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property infoLabel1() As String
            Get
                Return ResourceManager.GetString("infoLabel1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property infoLabel10() As String
            Get
                Return ResourceManager.GetString("infoLabel10", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property infoLabel11() As String
            Get
                Return ResourceManager.GetString("infoLabel11", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property infoLabel12() As String
            Get
                Return ResourceManager.GetString("infoLabel12", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property infoLabel13() As String
            Get
                Return ResourceManager.GetString("infoLabel13", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property infoLabel14() As String
            Get
                Return ResourceManager.GetString("infoLabel14", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property infoLabel2() As String
            Get
                Return ResourceManager.GetString("infoLabel2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property infoLabel3() As String
            Get
                Return ResourceManager.GetString("infoLabel3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property infoLabel4() As String
            Get
                Return ResourceManager.GetString("infoLabel4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property infoLabel5() As String
            Get
                Return ResourceManager.GetString("infoLabel5", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property infoLabel6() As String
            Get
                Return ResourceManager.GetString("infoLabel6", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property infoLabel7() As String
            Get
                Return ResourceManager.GetString("infoLabel7", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property infoLabel8() As String
            Get
                Return ResourceManager.GetString("infoLabel8", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property infoLabel9() As String
            Get
                Return ResourceManager.GetString("infoLabel9", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgboxChyba1() As String
            Get
                Return ResourceManager.GetString("msgboxChyba1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgboxChyba2() As String
            Get
                Return ResourceManager.GetString("msgboxChyba2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgboxChyba3() As String
            Get
                Return ResourceManager.GetString("msgboxChyba3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgboxUpozorneni1() As String
            Get
                Return ResourceManager.GetString("msgboxUpozorneni1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgboxUpozorneni2() As String
            Get
                Return ResourceManager.GetString("msgboxUpozorneni2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgboxUpozorneni3() As String
            Get
                Return ResourceManager.GetString("msgboxUpozorneni3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nazevMesice1() As String
            Get
                Return ResourceManager.GetString("nazevMesice1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nazevMesice10() As String
            Get
                Return ResourceManager.GetString("nazevMesice10", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nazevMesice11() As String
            Get
                Return ResourceManager.GetString("nazevMesice11", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nazevMesice12() As String
            Get
                Return ResourceManager.GetString("nazevMesice12", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nazevMesice2() As String
            Get
                Return ResourceManager.GetString("nazevMesice2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nazevMesice3() As String
            Get
                Return ResourceManager.GetString("nazevMesice3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nazevMesice4() As String
            Get
                Return ResourceManager.GetString("nazevMesice4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nazevMesice5() As String
            Get
                Return ResourceManager.GetString("nazevMesice5", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nazevMesice6() As String
            Get
                Return ResourceManager.GetString("nazevMesice6", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nazevMesice7() As String
            Get
                Return ResourceManager.GetString("nazevMesice7", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nazevMesice8() As String
            Get
                Return ResourceManager.GetString("nazevMesice8", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nazevMesice9() As String
            Get
                Return ResourceManager.GetString("nazevMesice9", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RoztriditFotkyBtn() As String
            Get
                Return ResourceManager.GetString("RoztriditFotkyBtn", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SlozkaSfotkamiDialog() As String
            Get
                Return ResourceManager.GetString("SlozkaSfotkamiDialog", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TextBoxInfo() As String
            Get
                Return ResourceManager.GetString("TextBoxInfo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TextBoxVybratCilovouSlozku() As String
            Get
                Return ResourceManager.GetString("TextBoxVybratCilovouSlozku", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TextBoxVybratSlozkuSfotkami() As String
            Get
                Return ResourceManager.GetString("TextBoxVybratSlozkuSfotkami", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava1() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava10() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava10", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava11() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava11", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava12() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava12", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava2() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava3() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava4() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava5() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava5", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava6() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava6", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava7() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava7", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava8() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava8", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava9() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava9", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property VybratCilovouSlozkuBtn() As String
            Get
                Return ResourceManager.GetString("VybratCilovouSlozkuBtn", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property VybratSlozkuSfotkamiBtn() As String
            Get
                Return ResourceManager.GetString("VybratSlozkuSfotkamiBtn", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property VycistitTextovaPoleMenuItem() As String
            Get
                Return ResourceManager.GetString("VycistitTextovaPoleMenuItem", resourceCulture)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class AppStringsCzech
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        Friend Sub New()
            MyBase.New()
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("PhotoOrganizerPro.cs-CZ", GetType(AppStringsCzech).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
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
        
        Friend Shared ReadOnly Property CilovaSlozkaDialog() As String
            Get
                Return ResourceManager.GetString("CilovaSlozkaDialog", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InfoAnastaveniMenuItem() As String
            Get
                Return ResourceManager.GetString("InfoAnastaveniMenuItem", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgboxChyba1() As String
            Get
                Return ResourceManager.GetString("msgboxChyba1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgboxChyba2() As String
            Get
                Return ResourceManager.GetString("msgboxChyba2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgboxChyba3() As String
            Get
                Return ResourceManager.GetString("msgboxChyba3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgboxUpozorneni1() As String
            Get
                Return ResourceManager.GetString("msgboxUpozorneni1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgboxUpozorneni2() As String
            Get
                Return ResourceManager.GetString("msgboxUpozorneni2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgboxUpozorneni3() As String
            Get
                Return ResourceManager.GetString("msgboxUpozorneni3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RoztriditFotkyBtn() As String
            Get
                Return ResourceManager.GetString("RoztriditFotkyBtn", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SlozkaSfotkamiDialog() As String
            Get
                Return ResourceManager.GetString("SlozkaSfotkamiDialog", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TextBoxInfo() As String
            Get
                Return ResourceManager.GetString("TextBoxInfo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TextBoxVybratCilovouSlozku() As String
            Get
                Return ResourceManager.GetString("TextBoxVybratCilovouSlozku", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TextBoxVybratSlozkuSfotkami() As String
            Get
                Return ResourceManager.GetString("TextBoxVybratSlozkuSfotkami", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava1() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava2() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava3() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava4() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava5() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava5", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava6() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava6", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava7() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava7", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava8() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava8", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property VybratCilovouSlozkuBtn() As String
            Get
                Return ResourceManager.GetString("VybratCilovouSlozkuBtn", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property VybratSlozkuSfotkamiBtn() As String
            Get
                Return ResourceManager.GetString("VybratSlozkuSfotkamiBtn", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property VycistitTextovaPoleMenuItem() As String
            Get
                Return ResourceManager.GetString("VycistitTextovaPoleMenuItem", resourceCulture)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class AppStringsBritish
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        Friend Sub New()
            MyBase.New()
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("PhotoOrganizerPro.en-GB", GetType(AppStringsBritish).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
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
        
        Friend Shared ReadOnly Property CilovaSlozkaDialog() As String
            Get
                Return ResourceManager.GetString("CilovaSlozkaDialog", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InfoAnastaveniMenuItem() As String
            Get
                Return ResourceManager.GetString("InfoAnastaveniMenuItem", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgboxChyba1() As String
            Get
                Return ResourceManager.GetString("msgboxChyba1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgboxChyba2() As String
            Get
                Return ResourceManager.GetString("msgboxChyba2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgboxChyba3() As String
            Get
                Return ResourceManager.GetString("msgboxChyba3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgboxUpozorneni1() As String
            Get
                Return ResourceManager.GetString("msgboxUpozorneni1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgboxUpozorneni2() As String
            Get
                Return ResourceManager.GetString("msgboxUpozorneni2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgboxUpozorneni3() As String
            Get
                Return ResourceManager.GetString("msgboxUpozorneni3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RoztriditFotkyBtn() As String
            Get
                Return ResourceManager.GetString("RoztriditFotkyBtn", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SlozkaSfotkamiDialog() As String
            Get
                Return ResourceManager.GetString("SlozkaSfotkamiDialog", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TextBoxInfo() As String
            Get
                Return ResourceManager.GetString("TextBoxInfo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TextBoxVybratCilovouSlozku() As String
            Get
                Return ResourceManager.GetString("TextBoxVybratCilovouSlozku", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TextBoxVybratSlozkuSfotkami() As String
            Get
                Return ResourceManager.GetString("TextBoxVybratSlozkuSfotkami", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava1() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava2() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava3() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava4() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava5() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava5", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava6() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava6", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava7() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava7", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpozorneniZprava8() As String
            Get
                Return ResourceManager.GetString("UpozorneniZprava8", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property VybratCilovouSlozkuBtn() As String
            Get
                Return ResourceManager.GetString("VybratCilovouSlozkuBtn", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property VybratSlozkuSfotkamiBtn() As String
            Get
                Return ResourceManager.GetString("VybratSlozkuSfotkamiBtn", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property VycistitTextovaPoleMenuItem() As String
            Get
                Return ResourceManager.GetString("VycistitTextovaPoleMenuItem", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
