' Holds the clipping scale constant 1,000,000, which a Single stores exactly.
''' <summary>
''' this module defines all values for clipping numeric precision
''' </summary>
Public Module clipping
    Public Const Clipscale As Single = 1000000

End Module
