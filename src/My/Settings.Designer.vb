Option Strict On
Option Explicit On


Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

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

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property UnlockedDLCQuest1() As Boolean
            Get
                Return CType(Me("UnlockedDLCQuest1"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UnlockedDLCQuest1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property UnlockedDLCQuest2() As Boolean
            Get
                Return CType(Me("UnlockedDLCQuest2"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UnlockedDLCQuest2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property UnlockedDLCQuest3() As Boolean
            Get
                Return CType(Me("UnlockedDLCQuest3"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UnlockedDLCQuest3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property UnlockedDLCQuest4() As Boolean
            Get
                Return CType(Me("UnlockedDLCQuest4"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UnlockedDLCQuest4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property UnlockedDLCQuest5() As Boolean
            Get
                Return CType(Me("UnlockedDLCQuest5"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UnlockedDLCQuest5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property UnlockedDLCItem1() As Boolean
            Get
                Return CType(Me("UnlockedDLCItem1"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UnlockedDLCItem1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property UnlockedDLCItem2() As Boolean
            Get
                Return CType(Me("UnlockedDLCItem2"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UnlockedDLCItem2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property UnlockedDLCItem3() As Boolean
            Get
                Return CType(Me("UnlockedDLCItem3"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UnlockedDLCItem3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property UnlockedDLCItem4() As Boolean
            Get
                Return CType(Me("UnlockedDLCItem4"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UnlockedDLCItem4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property UnlockedDLCItem5() As Boolean
            Get
                Return CType(Me("UnlockedDLCItem5"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UnlockedDLCItem5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property UnlockedDLCSpecial1() As Boolean
            Get
                Return CType(Me("UnlockedDLCSpecial1"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UnlockedDLCSpecial1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property UnlockedDLCSpecial2() As Boolean
            Get
                Return CType(Me("UnlockedDLCSpecial2"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UnlockedDLCSpecial2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property UnlockedDLCSpecial3() As Boolean
            Get
                Return CType(Me("UnlockedDLCSpecial3"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UnlockedDLCSpecial3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("20, 20")> _
        Public Property MainFormLocatioin() As Global.System.Drawing.Point
            Get
                Return CType(Me("MainFormLocatioin"), Global.System.Drawing.Point)
            End Get
            Set(ByVal value As Global.System.Drawing.Point)
                Me("MainFormLocatioin") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("800, 600")> _
        Public Property MainFormSize() As Global.System.Drawing.Size
            Get
                Return CType(Me("MainFormSize"), Global.System.Drawing.Size)
            End Get
            Set(ByVal value As Global.System.Drawing.Size)
                Me("MainFormSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ShowDevilRace() As Boolean
            Get
                Return CType(Me("ShowDevilRace"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ShowDevilRace") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ShowDevilName() As Boolean
            Get
                Return CType(Me("ShowDevilName"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ShowDevilName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ShowDevilLv() As Boolean
            Get
                Return CType(Me("ShowDevilLv"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ShowDevilLv") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ShowDevilHPMP() As Boolean
            Get
                Return CType(Me("ShowDevilHPMP"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ShowDevilHPMP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ShowDevilParameter() As Boolean
            Get
                Return CType(Me("ShowDevilParameter"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ShowDevilParameter") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ShowDevilResAttribute() As Boolean
            Get
                Return CType(Me("ShowDevilResAttribute"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ShowDevilResAttribute") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ShowDevilResStatus() As Boolean
            Get
                Return CType(Me("ShowDevilResStatus"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ShowDevilResStatus") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ShowDevilAttack() As Boolean
            Get
                Return CType(Me("ShowDevilAttack"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ShowDevilAttack") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property FirstLoading() As Boolean
            Get
                Return CType(Me("FirstLoading"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("FirstLoading") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0, 0")> _
         Public Property SearchFormLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("SearchFormLocation"), Global.System.Drawing.Point)
            End Get
            Set(ByVal value As Global.System.Drawing.Point)
                Me("SearchFormLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("310, 0")> _
         Public Property ResultFormLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("ResultFormLocation"), Global.System.Drawing.Point)
            End Get
            Set(ByVal value As Global.System.Drawing.Point)
                Me("ResultFormLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("480, 480")> _
        Public Property ResultFormSize() As Global.System.Drawing.Size
            Get
                Return CType(Me("ResultFormSize"), Global.System.Drawing.Size)
            End Get
            Set(ByVal value As Global.System.Drawing.Size)
                Me("ResultFormSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0, 333")> _
        Public Property DetailFormLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("DetailFormLocation"), Global.System.Drawing.Point)
            End Get
            Set(ByVal value As Global.System.Drawing.Point)
                Me("DetailFormLocation") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.DDS4DB.My.MySettings
            Get
                Return Global.DDS4DB.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
