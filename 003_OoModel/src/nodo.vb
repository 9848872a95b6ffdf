' Holds a node's coordinates, identifier, two flags and local axes. A default indexer reads and
' writes X, Y and Z by number.
<Serializable, Diagnostics.DebuggerDisplay("x={X} y={Y} z={Z} num={num}")> _
Partial Public Class nodo
    Implements IComparable(Of nodo)
    Public num As String
    ''' <summary>
    ''' Only 1 and 2 are tested; every other index, including 0, 3 or 7, reads or writes Z.
    ''' </summary>
    Default Public Overloads Property at(ByVal idx As Integer) As Double
        Get
            If idx = 1 Then
                Return X
            ElseIf idx = 2 Then
                Return Y
            Else
                Return Z
            End If
        End Get
        Set(ByVal value As Double)
            If idx = 1 Then
                X = value
            ElseIf idx = 2 Then
                Y = value
            Else
                Z = value
            End If
        End Set
    End Property
    Public X As Double
    Public Y As Double
    Public Z As Double
    Public nonStr As Boolean
    Public isJoint As Boolean
    Public lcs() As cosDir 'nonlin link Ls

    Public Sub New()
    End Sub

    Public Sub New(x As Double, y As Double, z As Double)
        Me.X = x
        Me.Y = y
        Me.Z = z
    End Sub

    ''' <summary>Orders nodes by X, then Y, then Z.</summary>
    Public Function CompareTo(other As nodo) As Integer Implements IComparable(Of nodo).CompareTo
        Dim c As Integer = X.CompareTo(other.X)
        If c = 0 Then c = Y.CompareTo(other.Y)
        If c = 0 Then c = Z.CompareTo(other.Z)
        Return c
    End Function
End Class
