Module Module1

    ''' <summary>
    ''' Const values are compiled into each caller, so changing it needs a rebuild.
    ''' </summary>
    Public Const gcstrPassword As String = "dotnet"

    Public gstrUser As String
End Module
