Option Strict On
Option Explicit On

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
