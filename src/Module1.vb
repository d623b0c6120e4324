Module Module1

    ''' <summary>
    ''' The Password setting of the program's .config file (App.config), so it is not in the
    ''' assembly and changing it needs no rebuild. Nothing when the setting is missing.
    ''' </summary>
    Public ReadOnly gcstrPassword As String = Configuration.ConfigurationManager.AppSettings("Password")

    Public gstrUser As String
End Module
