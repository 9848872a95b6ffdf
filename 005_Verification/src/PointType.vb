' A plane point and a segment built from a start point and an end point, both value types.
Public Structure PointType
    Dim X As Double
    Dim Y As Double
End Structure

Public Structure SegmentType
    Dim start As PointType
    Dim endP As PointType
End Structure
