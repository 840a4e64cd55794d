<Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
Friend NotInheritable Class Settings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    Private Shared defaultInstance As Settings = New Settings()

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
    End Sub

#Region "My.Settings Auto-Save Functionality"
    Private Shared addedHandler As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End Region

    Public Shared ReadOnly Property [Default]() As Settings
        Get
            If Not addedHandler Then
                AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                addedHandler = True
            End If
            Return defaultInstance
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\SQLEXPRESS;AttachDbFilename=|DataDirectory|\CreditCards.mdf" & _
        ";Initial Catalog=CreditCards;Integrated Security=True"), _
     Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property CreditCardsConnectionString() As String
        Get
            Return CStr(Me("CreditCardsConnectionString"))
        End Get
    End Property
End Class

Namespace My

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.Encryption.Settings
            Get
                Return Global.Encryption.Settings.Default
            End Get
        End Property
    End Module
End Namespace
