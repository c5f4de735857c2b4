Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Address of the GUS registry service that GusDownloader asks (user setting).
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:14380/")>  _
        Public Property GusAdres() As String
            Get
                Return CType(Me("GusAdres"),String)
            End Get
            Set
                Me("GusAdres") = value
            End Set
        End Property
    End Class
End Namespace
