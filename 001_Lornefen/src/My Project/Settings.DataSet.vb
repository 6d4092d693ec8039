Option Strict Off
Option Explicit On

Namespace My
    
    Partial Friend NotInheritable Class MySettings
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\ChangeG.mdb")>  _
        Public ReadOnly Property ChangeGConnectionString() As String
            Get
                Return CType(Me("ChangeGConnectionString"),String)
            End Get
        End Property
    End Class
End Namespace
