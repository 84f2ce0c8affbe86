Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings 自動保存機能"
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
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ProviderInfoTxt() As String
            Get
                Return CType(Me("ProviderInfoTxt"),String)
            End Get
            Set
                Me("ProviderInfoTxt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("名称")>  _
        Public Property ProjectInfoTxt_t1() As String
            Get
                Return CType(Me("ProjectInfoTxt_t1"),String)
            End Get
            Set
                Me("ProjectInfoTxt_t1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("担当")>  _
        Public Property ProjectInfoTxt_t2() As String
            Get
                Return CType(Me("ProjectInfoTxt_t2"),String)
            End Get
            Set
                Me("ProjectInfoTxt_t2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("部署")>  _
        Public Property ProjectInfoTxt_t3() As String
            Get
                Return CType(Me("ProjectInfoTxt_t3"),String)
            End Get
            Set
                Me("ProjectInfoTxt_t3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("日時")>  _
        Public Property ProjectInfoTxt_t4() As String
            Get
                Return CType(Me("ProjectInfoTxt_t4"),String)
            End Get
            Set
                Me("ProjectInfoTxt_t4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("機械")>  _
        Public Property ProjectInfoTxt_t5() As String
            Get
                Return CType(Me("ProjectInfoTxt_t5"),String)
            End Get
            Set
                Me("ProjectInfoTxt_t5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("備考")>  _
        Public Property ProjectInfoTxt_t6() As String
            Get
                Return CType(Me("ProjectInfoTxt_t6"),String)
            End Get
            Set
                Me("ProjectInfoTxt_t6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ProjectInfoTxt_2() As String
            Get
                Return CType(Me("ProjectInfoTxt_2"),String)
            End Get
            Set
                Me("ProjectInfoTxt_2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ProjectInfoTxt_3() As String
            Get
                Return CType(Me("ProjectInfoTxt_3"),String)
            End Get
            Set
                Me("ProjectInfoTxt_3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Format() As String
            Get
                Return CType(Me("Format"),String)
            End Get
            Set
                Me("Format") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property SaveType() As String
            Get
                Return CType(Me("SaveType"),String)
            End Get
            Set
                Me("SaveType") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OnlyTable() As Boolean
            Get
                Return CType(Me("OnlyTable"),Boolean)
            End Get
            Set
                Me("OnlyTable") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property OpenFile() As Boolean
            Get
                Return CType(Me("OpenFile"),Boolean)
            End Get
            Set
                Me("OpenFile") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property DeleteTemp() As Boolean
            Get
                Return CType(Me("DeleteTemp"),Boolean)
            End Get
            Set
                Me("DeleteTemp") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("99998,99999,00011,20126,00012,30019")>  _
        Public Property ViewID() As String
            Get
                Return CType(Me("ViewID"),String)
            End Get
            Set
                Me("ViewID") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("工具名,工具径,ｺｰﾅｰR,刃長,ﾎﾙﾀﾞ番号,ﾎﾙﾀﾞ全体高さ#1")>  _
        Public Property ViewTool() As String
            Get
                Return CType(Me("ViewTool"),String)
            End Get
            Set
                Me("ViewTool") = value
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
        Friend ReadOnly Property Settings() As Global.NC_Report.My.MySettings
            Get
                Return Global.NC_Report.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
