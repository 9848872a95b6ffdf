' Holds the settings for building Word reports: font sizes, table fit, alignment and border flags,
' and formula scaling. It also holds two dictionaries: vDict maps keys to text and tableDict maps
' keys to lists of string arrays.
Imports Novacode
Imports Xceed.Words
Imports WpfMath

Public Class DocXreport

    Public fontSize As Integer
    Public TablefontSize As Integer
    Public TableFitPage As Boolean

    Public TableAlignment As Integer

    ''' <summary>
    ''' An upper bound of 7 gives eight flags, indexed 0 to 7.
    ''' </summary>
    Public TableBorders(7) As Boolean

    Public formulaScaling As Integer

    Public NFheader As Boolean

    Private clNF As String



    Public tempFolder As String

    'filling symbol is ## por snippets

    Public Const kw = "##"

    Public vDict As Dictionary(Of String, String)
    Public tableDict As Dictionary(Of String, List(Of String()))

    Private trCounter As Integer

End Class
