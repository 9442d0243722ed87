Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "15.5.0.0")>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("https://docs.google.com/spreadsheets/d/SPREADSHEET_ID/export?format=tsv")>
        Public ReadOnly Property VersionSheetAddress() As String
            Get
                Return CType(Me("VersionSheetAddress"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("https://docs.google.com/spreadsheets/d/SPREADSHEET_ID_PLACEHOLDER/export?format=tsv")>
        Public ReadOnly Property CavesSheetAddress() As String
            Get
                Return CType(Me("CavesSheetAddress"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("https://docs.google.com/spreadsheets/d/YOUR_SPREADSHEET_ID/export?format=csv")>
        Public ReadOnly Property CommentsSheetAddress() As String
            Get
                Return CType(Me("CommentsSheetAddress"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("https://files.example/downloads/CaveCreatorUnits.zip")>
        Public ReadOnly Property UnitsArchiveAddress() As String
            Get
                Return CType(Me("UnitsArchiveAddress"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("smtp.gmail.com")>
        Public ReadOnly Property SmtpHost() As String
            Get
                Return CType(Me("SmtpHost"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("587")>
        Public ReadOnly Property SmtpPort() As Integer
            Get
                Return CType(Me("SmtpPort"), Integer)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public ReadOnly Property SmtpSsl() As Boolean
            Get
                Return CType(Me("SmtpSsl"), Boolean)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("C:\Users\player\Desktop\p2_usa_demo1\files")>
        Public ReadOnly Property GameFilesFolder() As String
            Get
                Return CType(Me("GameFilesFolder"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("C:\Users\player\Desktop\Dolphin-x64\Dolphin.exe")>
        Public ReadOnly Property EmulatorPath() As String
            Get
                Return CType(Me("EmulatorPath"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("C:\Users\player\Desktop\p2_usa_demo1\sys\main.dol")>
        Public ReadOnly Property GameExecutable() As String
            Get
                Return CType(Me("GameExecutable"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.P2CC2.My.MySettings
            Get
                Return Global.P2CC2.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
