' Holds the Boolean centr and the constant circPts = 24.
Public Module plots
    Public centr As Boolean
    Public Const circPts As Integer = 24
End Module
