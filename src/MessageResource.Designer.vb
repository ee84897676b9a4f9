<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
Friend Module MessageResource

    Private resourceMan As Global.System.Resources.ResourceManager

    Private resourceCulture As Global.System.Globalization.CultureInfo

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If ReferenceEquals(resourceMan, Nothing) Then
                resourceMan = New Global.System.Resources.ResourceManager("SMS.MessageResource", GetType(MessageResource).Assembly)
            End If
            Return resourceMan
        End Get
    End Property

    ''' <summary>The question asked before a record is deleted.</summary>
    Friend ReadOnly Property Delet_Confirmation() As String
        Get
            Return ResourceManager.GetString("Delet_Confirmation", resourceCulture)
        End Get
    End Property
End Module
