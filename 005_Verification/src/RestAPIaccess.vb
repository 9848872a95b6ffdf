' Shared settings for REST calls: server address, key, prefix, the HTTP verb to use and extra
' headers to send.
Imports Newtonsoft.Json

Public Module RestAPIaccess

    Public RESTsrv As String
    Public APIkey As String
    Public pfx As String
    Public Enum Verbs
        [GET]
        POST
        DELETE
        PUT
    End Enum

    Public addHeaders As Generic.Dictionary(Of String, String)
End Module
