Option Strict On
Option Explicit On

Namespace My.Resources

  ''' <summary>
  ''' HideModuleName lets images be read as My.Resources.IPAVowelGrid without naming the Resources
  ''' module.
  ''' </summary>
  <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
   Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
   Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
   Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
  Friend Module Resources

    Private resourceMan As Global.System.Resources.ResourceManager

    ''' <summary>
    ''' While left as Nothing, lookups use the current thread's CurrentUICulture. Setting it forces
    ''' one culture for every lookup through this module.
    ''' </summary>
    Private resourceCulture As Global.System.Globalization.CultureInfo

    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
      Get
        ' Built on first use and cached. There is no lock here, so two threads reading this at
        ' once can each build a manager; the one stored last is kept, and both read the same
        ' embedded resources.
        If Object.ReferenceEquals(resourceMan, Nothing) Then
          ' The base name must match this assembly's embedded resources name. If it does not,
          ' lookups throw MissingManifestResourceException instead of returning Nothing.
          Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("IPAtype.Resources", GetType(Resources).Assembly)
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
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property IPAVowelGrid() As System.Drawing.Bitmap
      Get
        ' The key must match the resource name exactly. A missing key makes GetObject return
        ' Nothing, so this property returns Nothing rather than throwing. An entry of another type
        ' makes CType throw InvalidCastException.
        Dim obj As Object = ResourceManager.GetObject("IPAVowelGrid", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
      End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property IPAVowelGridGrey() As System.Drawing.Bitmap
      Get
        ' Same lookup rules as IPAVowelGrid: Nothing if the key is absent, InvalidCastException if
        ' the entry is not a Bitmap.
        Dim obj As Object = ResourceManager.GetObject("IPAVowelGridGrey", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
      End Get
    End Property

  End Module

End Namespace
