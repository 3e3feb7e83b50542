Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("R$")> _
        Public Property Moeda() As String
            Get
                Return CType(Me("Moeda"), String)
            End Get
            Set(ByVal value As String)
                Me("Moeda") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Empresa() As String
            Get
                Return CType(Me("Empresa"), String)
            End Get
            Set(ByVal value As String)
                Me("Empresa") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Telefone() As String
            Get
                Return CType(Me("Telefone"), String)
            End Get
            Set(ByVal value As String)
                Me("Telefone") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Fax() As String
            Get
                Return CType(Me("Fax"), String)
            End Get
            Set(ByVal value As String)
                Me("Fax") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Endereço() As String
            Get
                Return CType(Me("Endereço"), String)
            End Get
            Set(ByVal value As String)
                Me("Endereço") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Cidade() As String
            Get
                Return CType(Me("Cidade"), String)
            End Get
            Set(ByVal value As String)
                Me("Cidade") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Estado() As String
            Get
                Return CType(Me("Estado"), String)
            End Get
            Set(ByVal value As String)
                Me("Estado") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property CEP() As String
            Get
                Return CType(Me("CEP"), String)
            End Get
            Set(ByVal value As String)
                Me("CEP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Brasil")> _
        Public Property Pais() As String
            Get
                Return CType(Me("Pais"), String)
            End Get
            Set(ByVal value As String)
                Me("Pais") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.GARRITIX.AUTOMACAO.CRI.My.MySettings
            Get
                Return Global.GARRITIX.AUTOMACAO.CRI.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
