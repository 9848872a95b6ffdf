' Settings for one output recorder: node or element kind, response type, output file or network
' address and port, and the tags, range, region and freedoms covered.
Public Class Recorder
    Public type As OsMain.recType
    Public filename As String
    Public fileType As String
    Public inetAddress As System.Net.IPAddress
    Public inetPort As Integer
    Public time As Boolean
    Public timeSeriesTag As String
    Public deltaT As Double
    Public precision As Integer
    ''' <summary>
    ''' SortedList keeps tags in ascending key order; both lists are Nothing until assigned.
    ''' </summary>
    Public nodeTags As SortedList(Of Long, Long)
    Public elemTags As SortedList(Of Long, Long)
    Public startNode As Long
    Public endNode As Long
    Public regionTag As Long
    Public LDofs As List(Of Long)
    Public NodeRespType As OsMain.recResType
    Public recorderData As List(Of String)
    Public eignum As Long
End Class
