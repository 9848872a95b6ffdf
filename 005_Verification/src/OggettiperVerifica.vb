' Identifies one check point by load case, dataset, element ID and position along the element.
Public Class OggettiperVerifica
    Public loadcase As String
    Public dataset As String
    Public elemID As String
    Public position As Double
End Class
