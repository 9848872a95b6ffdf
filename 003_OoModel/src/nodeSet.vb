' Holds a per-node set of six values, one per degree of freedom, reached by name or through a
' default indexer. Index 1 to 6 selects x, y, z, rx, ry and rz.
<Serializable> _
Public Class nodeSet
    Public ID As String
    ''' <summary>
    ''' An index outside 1 to 6 reads 0 and a set is ignored, because the Select has no Case Else.
    ''' </summary>
    Default Public Overloads Property at(ByVal i As Integer) As Double
        Get
            Select Case i
                Case 1 : Return x
                Case 2 : Return y
                Case 3 : Return z
                Case 4 : Return rx
                Case 5 : Return ry
                Case 6 : Return rz
            End Select
        End Get
        Set(ByVal value As Double)
            Select Case i
                Case 1 : x = value
                Case 2 : y = value
                Case 3 : z = value
                Case 4 : rx = value
                Case 5 : ry = value
                Case 6 : rz = value
            End Select
        End Set
    End Property
    Public x As Double
    Public y As Double
    Public z As Double
    Public rx As Double
    Public ry As Double
    Public rz As Double
End Class
