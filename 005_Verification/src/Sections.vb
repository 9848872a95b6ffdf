' Enumerations for the built-in cross-section shapes and for where reinforcing bars are placed in
' a section.
Public Module Sections

    ''' <summary>
    ''' Values are set explicitly from 0 to 11, so reordering the members does not change them.
    ''' </summary>
    Public Enum BuiltInSects
        Rectangular = 0
        Circular = 1
        C_shape = 2
        T_shape = 3
        I_shape = 4
        Pipe = 5
        Box = 6
        L_shape = 7
        By_points = 8
        Double_L = 9
        Double_C = 10
        Omega = 11
    End Enum

    Public Enum BarPos
        Top = 0
        Bottom = 1
        Equal_spacing = 2
        Wall = 3
        Lateral = 4
        Left = 5
        Right = 6
        Intermediate = 7
    End Enum
End Module
