' Holds shared web-service settings and the classes that JSON replies from the analysis service
' are deserialized into. Result tables keep their headers and rows as raw JSON arrays. Each
' spectrum function keeps its period-value points as a raw array whose items match Afunc.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Windows.Forms
Imports OoAxisModel
Imports OoMeshModel

''' <summary>Main class containing data links to RESTAPI</summary>
Public Module ImportMidasAPI
    ' Initiating RESTAPI - http://manuals.midasuser.com/WC_API/Gen/Manual.html
    Public RESTsrv As String = "http://api.midasuser.com/civil"
    Public APIkey As String
    Public pfx As String

    ''' <summary>
    ''' GET is bracketed because Get is a Visual Basic keyword, and the members name HTTP request
    ''' methods.
    ''' </summary>
    Enum Verbs
        [GET]
        POST
        DELETE
        PUT
    End Enum

    ''' <summary>
    ''' JsonProperty ties each property to its upper-case key, and HEAD and DATA stay untyped so any
    ''' column layout fits.
    ''' </summary>
    Class MidasResTable
        <JsonProperty("FORCE")>
        Property FORCE As String
        <JsonProperty("DIST")>
        Property DIST As String

        <JsonProperty("HEAD")>
        Property HEAD As JArray
        <JsonProperty("DATA")>
        Property DATA As JArray
    End Class

    Class dictSPFC
        ''' <summary>
        ''' Integer keys let Json.NET turn a JSON object with numeric-string keys into one SPFC per
        ''' entry.
        ''' </summary>
        Property SPFC As Dictionary(Of Integer, SPFC)
    End Class
    Class SPFC
        Property NAME As String
        Property iTYPE As Integer
        Property iMETHOD As Integer
        Property SCALE As Single
        Property GRAV As Single

        Property DRATIO As Single
        Property DESC As String
        Property STR As STR

        '"NAME": "Spectral1", "iTYPE": 1, "iMETHOD": 3, "SCALE": 1, "GRAV": 9.806645, "DRATIO": 0.05,
        '"DESC": "EC8-1 : Soil C, TYPE-2, Incheon, 0.08g ", "STR": { "SPEC_CODE": "EC8-1" },
        '"aFUNC": [
        '    { "PERIOD": 0.01, "VALUE": 0.1859 },
        Property aFUNC As JArray

    End Class
    Class STR
        Property SPEC_CODE As String
    End Class
    Class Afunc
        Property PERIOD As Single
        Property VALUE As Single
    End Class


    Class resCode
        Property resultCode As String
    End Class

End Module
