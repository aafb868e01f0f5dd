Option Strict On
Option Explicit On


Namespace My.Resources

'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
Friend Module Resources

    Private resourceMan As Global.System.Resources.ResourceManager

    Private resourceCulture As Global.System.Globalization.CultureInfo

    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("JalbeZa.com_06B_Pro_Tweaker.Resources", GetType(Resources).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property

    '''<summary>
    '''  Overrides the current thread's CurrentUICulture property for all
    '''  resource lookups using this strongly typed resource class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            resourceCulture = value
        End Set
    End Property

    '''<summary>
    '''  Looks up a localized string similar to xml comment.
    '''</summary>
    Friend ReadOnly Property str11_xml_comment() As String
        Get
            Return ResourceManager.GetString("str11_xml_comment", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to extt.
    '''</summary>
    Friend ReadOnly Property str12_extt() As String
        Get
            Return ResourceManager.GetString("str12_extt", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Comput.
    '''</summary>
    Friend ReadOnly Property str13_Comput() As String
        Get
            Return ResourceManager.GetString("str13_Comput", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to avail.
    '''</summary>
    Friend ReadOnly Property str14_avail() As String
        Get
            Return ResourceManager.GetString("str14_avail", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to time.
    '''</summary>
    Friend ReadOnly Property str16_time() As String
        Get
            Return ResourceManager.GetString("str16_time", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Export.
    '''</summary>
    Friend ReadOnly Property str3000_btnExp() As String
        Get
            Return ResourceManager.GetString("str3000_btnExp", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Import.
    '''</summary>
    Friend ReadOnly Property str3001_btnImp() As String
        Get
            Return ResourceManager.GetString("str3001_btnImp", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Imported.
    '''</summary>
    Friend ReadOnly Property str3002_imp() As String
        Get
            Return ResourceManager.GetString("str3002_imp", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Exported.
    '''</summary>
    Friend ReadOnly Property str3003_exp() As String
        Get
            Return ResourceManager.GetString("str3003_exp", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Import failed: .
    '''</summary>
    Friend ReadOnly Property str3003_imp_epp() As String
        Get
            Return ResourceManager.GetString("str3003_imp_epp", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to extt/Comput.
    '''</summary>
    Friend ReadOnly Property str49_extts() As String
        Get
            Return ResourceManager.GetString("str49_extts", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to XML files (*.xml)|*.xml.
    '''</summary>
    Friend ReadOnly Property str51_save_filer() As String
        Get
            Return ResourceManager.GetString("str51_save_filer", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to XML files (*.xml)|*.xml.
    '''</summary>
    Friend ReadOnly Property str52_open_filer() As String
        Get
            Return ResourceManager.GetString("str52_open_filer", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to XML files (*.xml)|*.xml.
    '''</summary>
    Friend ReadOnly Property str53_save_filer() As String
        Get
            Return ResourceManager.GetString("str53_save_filer", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to XML files (*.xml)|*.xml.
    '''</summary>
    Friend ReadOnly Property str54_open_filer() As String
        Get
            Return ResourceManager.GetString("str54_open_filer", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to XML files (*.xml)|*.xml.
    '''</summary>
    Friend ReadOnly Property str55_save_filer() As String
        Get
            Return ResourceManager.GetString("str55_save_filer", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to XML files (*.xml)|*.xml.
    '''</summary>
    Friend ReadOnly Property str56_open_filer() As String
        Get
            Return ResourceManager.GetString("str56_open_filer", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to XML files (*.xml)|*.xml.
    '''</summary>
    Friend ReadOnly Property str57_save_filer() As String
        Get
            Return ResourceManager.GetString("str57_save_filer", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to XML files (*.xml)|*.xml.
    '''</summary>
    Friend ReadOnly Property str58_open_filer() As String
        Get
            Return ResourceManager.GetString("str58_open_filer", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to XML files (*.xml)|*.xml.
    '''</summary>
    Friend ReadOnly Property str59_save_filer() As String
        Get
            Return ResourceManager.GetString("str59_save_filer", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to str60.
    '''</summary>
    Friend ReadOnly Property str60() As String
        Get
            Return ResourceManager.GetString("str60", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to XML files (*.xml)|*.xml.
    '''</summary>
    Friend ReadOnly Property str60_open_filer() As String
        Get
            Return ResourceManager.GetString("str60_open_filer", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to str61.
    '''</summary>
    Friend ReadOnly Property str61() As String
        Get
            Return ResourceManager.GetString("str61", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to str62.
    '''</summary>
    Friend ReadOnly Property str62() As String
        Get
            Return ResourceManager.GetString("str62", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to str63.
    '''</summary>
    Friend ReadOnly Property str63() As String
        Get
            Return ResourceManager.GetString("str63", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to str64.
    '''</summary>
    Friend ReadOnly Property str64() As String
        Get
            Return ResourceManager.GetString("str64", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to str65.
    '''</summary>
    Friend ReadOnly Property str65() As String
        Get
            Return ResourceManager.GetString("str65", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to str66.
    '''</summary>
    Friend ReadOnly Property str66() As String
        Get
            Return ResourceManager.GetString("str66", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to str67.
    '''</summary>
    Friend ReadOnly Property str67() As String
        Get
            Return ResourceManager.GetString("str67", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to str68.
    '''</summary>
    Friend ReadOnly Property str68() As String
        Get
            Return ResourceManager.GetString("str68", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to str69.
    '''</summary>
    Friend ReadOnly Property str69() As String
        Get
            Return ResourceManager.GetString("str69", resourceCulture)
        End Get
    End Property
End Module

End Namespace
