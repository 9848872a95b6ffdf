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
End Class
