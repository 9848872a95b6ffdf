' Records one unit conversion: the old and new unit names with the input and output values.
Public Class unitC
    Public unitOld As String
    Public unitNew As String
    Public valIN As Double
    Public valOUT As Double
End Class
