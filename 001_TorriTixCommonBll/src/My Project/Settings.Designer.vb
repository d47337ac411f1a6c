Option Strict On
Option Explicit On

Namespace My

    ''' <summary>
    ''' The connection strings of the clinic, binaries and system databases (and the phone directory's address). The running program's
    ''' .config sets them under connectionStrings as "TorriTix.Common.Bll.My.MySettings.Name";
    ''' SettingsEditor.Edit changes them by name while the program runs.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=localhost;Initial Catalog=TorriTix_Clinic;Integrated Security=True")>  _
        Public ReadOnly Property TorriTix_ClinicConnectionString() As String
            Get
                Return CType(Me("TorriTix_ClinicConnectionString"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=localhost;Initial Catalog=TorriTix_Binaries;Integrated Security=True")>  _
        Public ReadOnly Property TorriTix_BinariesConnectionString() As String
            Get
                Return CType(Me("TorriTix_BinariesConnectionString"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=localhost;Initial Catalog=TorriTix_System;Integrated Security=True")>  _
        Public ReadOnly Property SystemConnectionString() As String
            Get
                Return CType(Me("SystemConnectionString"),String)
            End Get
        End Property

        '''<summary>The phone directory page CommonSystem.GetAddressDetailsFromGulesider asks; the number is appended.</summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.gulesider.no/gs/categoryList.c?q=")>  _
        Public ReadOnly Property GulesiderAddress() As String
            Get
                Return CType(Me("GulesiderAddress"),String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.TorriTix.Common.Bll.My.MySettings
            Get
                Return Global.TorriTix.Common.Bll.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
