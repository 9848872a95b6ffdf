' Holds the three translations and three rotations at one position along a frame member, with a
' read flag. The default indexer maps 1 to 6 onto u1, u2, u3, r1, r2 and r3, matching the
' numbering used by FrameSoll.
' displacements for a reference point of a frame
<Serializable, Diagnostics.DebuggerDisplay("FrameDisp pos={pos}")>
Public Class FrameDisp
    ''' <summary>
    ''' An index outside 1 to 6 reads 0 and a set is ignored, because the Select has no Case Else.
    ''' </summary>
    Default Public Overloads Property at(ByVal i As Integer) As Double
        Get
            Select Case i
                Case 1 : Return u1
                Case 2 : Return u2
                Case 3 : Return u3
                Case 4 : Return r1
                Case 5 : Return r2
                Case 6 : Return r3
            End Select
        End Get
        Set(ByVal value As Double)
            Select Case i
                Case 1 : u1 = value
                Case 2 : u2 = value
                Case 3 : u3 = value
                Case 4 : r1 = value
                Case 5 : r2 = value
                Case 6 : r3 = value
            End Select
        End Set
    End Property
    Public u1 As Double
    Public u2 As Double
    Public u3 As Double
    Public r1 As Double
    Public r2 As Double
    Public r3 As Double
    Public read As Boolean
    ''' <summary>
    ''' Single, unlike the Double components, so it has about 7 significant digits.
    ''' </summary>
    Public pos As Single
End Class
