' Coordinate-system data: two shared ellipsoid instances, a point class with latitude, longitude
' and height, and an ellipsoid class whose Double fields start at 0.
Public Module UTMconversion

    ''' <summary>
    ''' Both are Nothing until instances are assigned.
    ''' </summary>
    Public WGS84, ED50 As RotationElipsoid

    Public Class coordSys
        Public lat As Double
        Public lng As Double
        Public H As Double
    End Class

    Public Class RotationElipsoid
        Public a As Double
        Public alpha As Double
        Public semiminor As Double
        Public e2 As Double
        Public z0 As Double
        Public x0 As Double
        Public y0 As Double
        Public K As Double
        Public Ex As Double
        Public Ey As Double
        Public Ez As Double

    End Class
End Module
