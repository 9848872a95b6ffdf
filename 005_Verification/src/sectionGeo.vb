' Area, centroid XG and YG and other geometric properties of a section, as Doubles that are all 0
' by default.
Public Structure sectionGeo
    Dim area As Double
    Dim Scx As Double
    Dim Scy As Double
    Dim ix As Double
    Dim iy As Double
    Dim ixy As Double
    Dim alpha As Double
    Dim ia As Double
    Dim ib As Double
    Dim XG As Double
    Dim YG As Double
End Structure
