' Holds the six internal forces at one position along a frame member, plus two extra values and a
' read flag. The default indexer maps 1 to 6 onto N, Vy, Vz, T, Myy and Mzz, so force components
' can be looped over by number.
' solicitations for a reference point of a frame
<Serializable, Diagnostics.DebuggerDisplay("FrameSoll pos={pos}")>
Public Class FrameSoll
    ''' <summary>
    ''' An index outside 1 to 6 reads 0 and a set is ignored; qy and qz are not reachable through
    ''' the indexer.
    ''' </summary>
    Default Public Overloads Property at(ByVal i As Integer) As Double
        Get
            Select Case i
                Case 1 : Return N
                Case 2 : Return Vy
                Case 3 : Return Vz
                Case 4 : Return T
                Case 5 : Return Myy
                Case 6 : Return Mzz
            End Select
        End Get
        Set(ByVal value As Double)
            Select Case i
                Case 1 : N = value
                Case 2 : Vy = value
                Case 3 : Vz = value
                Case 4 : T = value
                Case 5 : Myy = value
                Case 6 : Mzz = value
            End Select
        End Set
    End Property
    Public N As Double
    Public Vy As Double
    Public Vz As Double
    Public T As Double
    Public Myy As Double
    Public Mzz As Double
    Public read As Boolean
    Public pos As Single
    Public qy As Double
    Public qz As Double
End Class
