Option Strict On
Option Explicit On

Partial Public Class frmMain
  Inherits System.Windows.Forms.Form

#Region "Button Press Private"

#Region "VOWELS"

  ''' <summary>
  ''' Every button handler in this class has this same body and names no symbol. mthInsertText can
  ''' tell the buttons apart only through sender, so sender must stay the clicked button.
  ''' </summary>
  Private Sub btnCloseMidCentralRoundedVowel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCloseMidCentralRoundedVowel.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnCloseMidCentralUnroundedVowel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCloseMidCentralUnroundedVowel.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnNearCloseNearBackRoundedVowel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNearCloseNearBackRoundedVowel.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnCloseBackRoundedVowel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCloseBackRoundedVowel.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnCloseBackUnroundedVowel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCloseBackUnroundedVowel.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnCloseCentralRoundedVowel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCloseCentralRoundedVowel.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnCloseFrontUnroundedVowel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCloseFrontUnroundedVowel.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnNearCloseNearFrontRoundedVowel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNearCloseNearFrontRoundedVowel.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnNearCloseNearFrontUnroundedVowel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNearCloseNearFrontUnroundedVowel.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnCloseMidFrontRoundedVowel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCloseMidFrontRoundedVowel.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnCloseMidFrontUnroundedVowel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCloseMidFrontUnroundedVowel.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnCloseFrontRoundedVowel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCloseFrontRoundedVowel.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnCloseCentralUnroundedVowel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCloseCentralUnroundedVowel.Click
    mthInsertText(sender, e)
  End Sub

#End Region

#Region "OTHER SYMBOLS"

  '[ Voiceless labial-velar fricative ]
  Private Sub btnVoicelessLabialVelarFricative_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVoicelessLabialVelarFricative.Click
    ' The Handles clause needs a WithEvents member of exactly this name. Renaming the button
    ' without updating the clause stops the build rather than silently unhooking the click.
    mthInsertText(sender, e)
  End Sub

  '[ Single tie bar below ]
  Private Sub btnTieBarBottom_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTieBarBottom.Click
    mthInsertText(sender, e)
  End Sub

  '[ Voiceless bilabial affricate ]
  Private Sub btnVoicelessBilabialAffricate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVoicelessBilabialAffricate.Click
    mthInsertText(sender, e)
  End Sub

  '[ Single tie bar above ]
  Private Sub btnTopTieBar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTopTieBar.Click
    mthInsertText(sender, e)
  End Sub

  'Voiceless palatal-velar fricative
  Private Sub btnVoicelessPalatalVelarFricative_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVoicelessPalatalVelarFricative.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnVoicedAlveolarLateralFlap_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVoicedAlveolarLateralFlap.Click
    mthInsertText(sender, e)
  End Sub

  'Voiced alveolo-palatal fricative
  Private Sub btnVoicedAlveoloPalatalFricative_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVoicedAlveoloPalatalFricative.Click
    mthInsertText(sender, e)
  End Sub

  'Voiceless alveolo-palatal fricative
  Private Sub btnVoicelessAlveoloPalatalFricative_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVoicelessAlveoloPalatalFricative.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnEpiglottalPlosive_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEpiglottalPlosive.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnVoicedEpiglottalFricative_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVoicedEpiglottalFricative.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnVoicelessEpiglottalFricative_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVoicelessEpiglottalFricative.Click
    mthInsertText(sender, e)
  End Sub

  'voiced labial-palatal approximant
  Private Sub btnVoicedLabialPalatalApproximant_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVoicedLabialPalatalApproximant.Click
    mthInsertText(sender, e)
  End Sub

  'voiced labial-velar approximant
  Private Sub btnVoicedLabialVelarApproximant_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVoicedLabialVelarApproximant.Click
    mthInsertText(sender, e)
  End Sub

  'Voiceless alveolar affricate
  Private Sub btnVoicelessAlveolarAffricate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVoicelessAlveolarAffricate.Click
    mthInsertText(sender, e)
  End Sub

#End Region

#Region "SUPRASEGMENTALS"

#Region "STRESS AND LENGTH"

  ''' <summary>
  ''' A new symbol button needs both its designer control and a Handles entry like these. A control
  ''' not listed in any Handles clause raises Click with nothing to receive it.
  ''' </summary>
  Private Sub btnPrimaryStress_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrimaryStress.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnSyllableBreak_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSyllableBreak.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnMajorGroup_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMajorGroup.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnMinorGroup_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMinorGroup.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnExtraShort_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExtraShort.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnHalfLong_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHalfLong.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnLong_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLong.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnSecondaryStress_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSecondaryStress.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnLinking_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLinking.Click
    mthInsertText(sender, e)
  End Sub

#End Region

#End Region

#Region "DIACRITICS"

  ''' <summary>
  ''' This region name appears again below. Regions only fold code in the editor, so a handler's
  ''' placement among them has no effect on behaviour.
  ''' </summary>
  Private Sub btnVoicelessDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVoicelessDiacritic.Click
    mthInsertText(sender, e)
  End Sub

#End Region

#Region "TONES, ACCENTS AND BOUNDARIES"

  Private Sub btnGlobalRiseSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGlobalRiseSymbol.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnUpstepSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUpstepSymbol.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnDownstepSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDownstepSymbol.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnRisingFallingSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRisingFallingSymbol.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnLowRisingSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLowRisingSymbol.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnHighRisingSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHighRisingSymbol.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnFallingSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFallingSymbol.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnRisingSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRisingSymbol.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnRisingFallingDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRisingFallingDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  ''' <summary>
  ''' Visual Basic identifiers ignore case, so the capital B here still matches the button field.
  ''' </summary>
  Private Sub BtnLowRisingDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnLowRisingDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnHighRisingDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHighRisingDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnFallingDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFallingDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnRisingDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRisingDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnExtraLowSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExtraLowSymbol.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnLowSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLowSymbol.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnMidSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMidSymbol.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnHighSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHighSymbol.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnExtraHighSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExtraHighSymbol.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnExtraLowDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExtraLowDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnLowDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLowDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnMidDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMidDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnHighDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHighDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnExtraHighDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExtraHighDiacritic.Click
    mthInsertText(sender, e)
  End Sub

#End Region

#Region "DIACRITICS"

#Region "TENSE-LAX, BREATHY-CREAKY VOICED"

  Private Sub btnRetractedTongueRootDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRetractedTongueRootDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnAdvancedTongueRootDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdvancedTongueRootDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnNoAudibleReleaseDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNoAudibleReleaseDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnLateralReleaseDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLateralReleaseDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnNasalReleaseDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNasalReleaseDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnNasalizedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNasalizedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnLaminalDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLaminalDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnApicalDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnApicalDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnDentalDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDentalDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnBreathyVoicedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBreathyVoicedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnCreakyVoicedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCreakyVoicedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnLinguolabialDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLinguolabialDiacritic.Click
    mthInsertText(sender, e)
  End Sub

#End Region

#Region "ADDITIONAL ARTICULATIONS"

  Private Sub btnLabalizedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLabalizedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnPalatizedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPalatizedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnVelarizedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVelarizedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnPharyngealizedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPharyngealizedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnVelarizedPharyngealizedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVelarizedPharyngealizedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnRaisedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRaisedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnLoweredDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLoweredDiacritic.Click
    mthInsertText(sender, e)
  End Sub

#End Region

#Region " SYLLABICITY AND RHOTISCITY "

  Private Sub btnRhoticityDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRhoticityDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnNonSyllabicDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNonSyllabicDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  'Syllabic
  Private Sub btnSyllabicDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSyllabicDiacritic.Click
    mthInsertText(sender, e)
  End Sub

#End Region

#Region "CENTRALISATION AND MID-CENTRALISATION"

  Private Sub btnMidCentralizedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMidCentralizedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnCentralizedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCentralizedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

#End Region

#Region "VOICING AND VOWEL POSITION"

  Private Sub btnRetractedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRetractedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnAdvancedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdvancedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnLessRoundedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLessRoundedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnMoreRoundedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMoreRoundedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnAspiratedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAspiratedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnVoicedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVoicedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

#End Region

#End Region

#Region "TONES"

  Private Sub btnGlobalFallSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGlobalFallSymbol.Click
    mthInsertText(sender, e)
  End Sub

#End Region

#End Region

End Class

#Region "Resources"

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

#End Region

#Region "Settings"

Namespace My

  <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
   Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"), _
   Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
  Partial Friend NotInheritable Class MySettings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    ''' <summary>
    ''' Synchronized wraps the instance so reads and writes of settings from different threads are
    ''' serialized. This one wrapped instance is what Default hands out for the whole process.
    ''' </summary>
    Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    ''' <summary>
    ''' Guards against attaching AutoSaveSettings to Shutdown more than once. It stays False until
    ''' Default is first read.
    ''' </summary>
    Private Shared addedHandler As Boolean

    ''' <summary>
    ''' A dedicated private lock object, so no outside code can take the same lock and stall the
    ''' first read of Default.
    ''' </summary>
    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
      ' Saving is skipped unless the application's save-on-exit option is on. With it off, changed
      ' values are lost at shutdown unless Save is called elsewhere.
      If My.Application.SaveMySettingsOnExit Then
        My.Settings.Save()
      End If
    End Sub
#End If
#End Region

    ''' <summary>
    ''' Bracketed because Default is a keyword in Visual Basic.
    ''' </summary>
    Public Shared ReadOnly Property [Default]() As MySettings
      Get

#If _MyType = "WindowsForms" Then
        ' The outer test lets every read after the first skip the lock entirely. Only the first
        ' caller, or callers racing with it, ever contend for addedHandlerLockObject.
        If Not addedHandler Then
          SyncLock addedHandlerLockObject
            ' Checked again inside the lock because another thread may have attached the handler
            ' between the outer test and taking the lock. Without this second test, Shutdown could
            ' get two handlers and the settings would be saved twice.
            If Not addedHandler Then
              ' The auto-save handler is attached lazily, on the first read of Default. Settings
              ' are therefore saved on exit only if something touched My.Settings during the run.
              AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
              ' Set only after AddHandler has run, so a thread that sees True knows the handler is
              ' already in place.
              addedHandler = True
            End If
          End SyncLock
        End If
#End If
        ' Always the same wrapped instance, whether or not the shutdown handler was just attached.
        Return defaultInstance
      End Get
    End Property
  End Class
End Namespace

Namespace My

  ''' <summary>
  ''' HideModuleName lets callers write My.Settings without naming MySettingsProperty.
  ''' </summary>
  <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
   Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
   Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
  Friend Module MySettingsProperty

    <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
    Friend ReadOnly Property Settings() As Global.IPAtype.My.MySettings
      Get
        ' Every My.Settings access goes through Default, so the first one also wires up auto-save
        ' on shutdown.
        Return Global.IPAtype.My.MySettings.Default
      End Get
    End Property
  End Module
End Namespace

#End Region
