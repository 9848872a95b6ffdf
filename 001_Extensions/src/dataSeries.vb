' Holds the settings of the named-values dialog. Its designer half supplies the grid dataR, with a
' text name column and a combo-box value column, plus buttons and a paste menu.
Public Class dataSeries
    ''' <summary>
    ''' Takes any object and returns a Boolean; checkDel stores one such check.
    ''' </summary>
    Delegate Function checkDelegate(o As Object) As Boolean
    Public dict As Dictionary(Of String, String)
    Public closingW As Boolean
    Public recordData As Boolean

    Private backup As Dictionary(Of String, String)
    Public winTitle As String
    Public allYes As Boolean
    Public autoSz As Boolean
    Public checkCond As Integer
    Public checkDel As checkDelegate
    Public predef As Dictionary(Of String, String)
    Public disable As List(Of Integer)
    Public PCloading As List(Of String)
    Private checkFunc As Func(Of String, String)
    Public allowAdd As Boolean

End Class
