' Holds the state of the text prompt: TextBox textI with OK and cancel buttons.
Public Class textInput
    Public txt As String
    Public readOnlyTxt As Boolean
    Private check As Func(Of String, String)
End Class
