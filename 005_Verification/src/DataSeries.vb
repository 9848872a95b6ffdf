' Form for editing named values in a grid of name and value columns, configured through public
' fields that callers set.
Public Class dataSeries
    Public dict As Dictionary(Of String, String)
    Public closingW As Boolean
    Public recordData As Boolean
    Private propDict As Dictionary(Of String, String)
    Public winTitle As String
    Public allYes As Boolean
    Public autoSz As Boolean

    Public checkCond As Integer
    Public checkDel As checkDelegate

    Public predef As Dictionary(Of String, String)
    Public disable As List(Of Integer)


    ''' <summary>
    ''' Signature for the caller-supplied boolean test of an object that is stored in checkDel.
    ''' </summary>
    Public Delegate Function checkDelegate(o As Object) As Boolean
End Class
