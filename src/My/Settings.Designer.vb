Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "12.0.0.0"),  _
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

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pathCB1Collection() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("pathCB1Collection"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("pathCB1Collection") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pathCB2Collection() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("pathCB2Collection"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("pathCB2Collection") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pathCB3Collection() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("pathCB3Collection"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("pathCB3Collection") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pathCB4Collection() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("pathCB4Collection"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("pathCB4Collection") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pathCB5Collection() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("pathCB5Collection"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("pathCB5Collection") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pathCB6Collection() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("pathCB6Collection"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("pathCB6Collection") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pathCB7Collection() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("pathCB7Collection"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("pathCB7Collection") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pathCB8Collection() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("pathCB8Collection"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("pathCB8Collection") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pathCB9Collection() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("pathCB9Collection"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("pathCB9Collection") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pathCB10Collection() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("pathCB10Collection"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("pathCB10Collection") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pathCB11Collection() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("pathCB11Collection"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("pathCB11Collection") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pathCB12Collection() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("pathCB12Collection"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("pathCB12Collection") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pathCBIntroCollection() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("pathCBIntroCollection"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("pathCBIntroCollection") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pathCBBumpCollection() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("pathCBBumpCollection"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("pathCBBumpCollection") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pathCBSponsorsCollection() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("pathCBSponsorsCollection"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("pathCBSponsorsCollection") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pathCBExitCollection() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("pathCBExitCollection"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("pathCBExitCollection") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As MySettings
            Get
                Return MySettings.Default
            End Get
        End Property
    End Module
End Namespace
