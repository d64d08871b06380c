Option Strict On
Option Explicit On

Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "8.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("149, 83, 126"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_WDB() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_WDB"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("241, 4, 20"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_LINE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_LINE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("166, 167, 172"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_DISABLE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_DISABLE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("10, 39, 96"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_BACKLOGO() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_BACKLOGO"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("10, 39, 96"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_BACKLIST() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_BACKLIST"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("10, 39, 96"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_BACKBODY() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_BACKBODY"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("White"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_TITLE_FORE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_TITLE_FORE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("0, 25, 65"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_MSGBOX_FORE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_MSGBOX_FORE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("0, 25, 65"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_BUTTON_FORE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_BUTTON_FORE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("10, 39, 96"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_MENU_BACK() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_MENU_BACK"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("White"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_MENU_FORE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_MENU_FORE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("29, 188, 254"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_MENU_HIBACK() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_MENU_HIBACK"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("0, 25, 65"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_MENU_HIFORE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_MENU_HIFORE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("White"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_LINK_FORE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_LINK_FORE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("29, 188, 254"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_LINK_HIFORE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_LINK_HIFORE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("208, 209, 213"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_CTRL_BACK() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_CTRL_BACK"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("0, 25, 65"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_CTRL_FORE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_CTRL_FORE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("205, 15, 17"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_CTRL_DATA() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_CTRL_DATA"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("White"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_CTRL_LABEL() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_CTRL_LABEL"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("0, 25, 65"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_INPUT_FORE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_INPUT_FORE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("White"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_INPUT_BACK() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_INPUT_BACK"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("10, 39, 96"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_MARK_BACK() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_MARK_BACK"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("White"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_MARK_FORE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_MARK_FORE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("10, 39, 96"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_MARK_LINE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_MARK_LINE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("29, 188, 254"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_MARK_HIBACK() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_MARK_HIBACK"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("0, 25, 65"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_MARK_HIFORE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_MARK_HIFORE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("White"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_MARK_HILINE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_MARK_HILINE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("White"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_DOC_BACK() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_DOC_BACK"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("0, 25, 65"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_DOC_FORE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_DOC_FORE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("29, 188, 254"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_DOC_LINE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_DOC_LINE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("29, 188, 254"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_DOC_HIBACK() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_DOC_HIBACK"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("0, 25, 65"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_DOC_HIFORE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_DOC_HIFORE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("White"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_DOC_HILINE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_DOC_HILINE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("208, 209, 213"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_NODOC_BACK() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_NODOC_BACK"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("Black"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_NODOC_FORE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_NODOC_FORE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("166, 167, 172"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_NODOC_LINE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_NODOC_LINE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("10, 39, 96"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_IMP_BACK() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_IMP_BACK"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("White"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_IMP_FORE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_IMP_FORE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("White"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_IMP_LINE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_IMP_LINE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("29, 188, 254"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_IMP_HIBACK() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_IMP_HIBACK"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("0, 25, 65"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_IMP_HIFORE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_IMP_HIFORE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("White"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_IMP_HILINE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_IMP_HILINE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("Black"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_ROW_FORE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_ROW_FORE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("White"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_ROW_BACK() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_ROW_BACK"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("0, 25, 65"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_ROW_HIFORE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_ROW_HIFORE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("29, 188, 254"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_ROW_HIBACK() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_ROW_HIBACK"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("29, 188, 254"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_IMPSEL_BACK() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_IMPSEL_BACK"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("White"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_IMPSEL_FORE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_IMPSEL_FORE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("166, 167, 172"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_ROWSEL_BACK() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_ROWSEL_BACK"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("White"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_ROWSEL_FORE() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_ROWSEL_FORE"),Global.System.Drawing.Color)
            End Get
        End Property
        
        <Global.System.Configuration.DefaultSettingValueAttribute("166, 167, 172"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_SUGGEST() As Global.System.Drawing.Color
            Get
                Return CType(Me("COL_SUGGEST"),Global.System.Drawing.Color)
            End Get
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.My.MySettings
            Get
                Return Global.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
