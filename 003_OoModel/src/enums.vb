' Names the result components that can be selected for output, as read-only string arrays and
' integer enums for frame forces, stresses, strains, reactions, nodal motion, area and solid
' forces, and subsoil values. Every enum here numbers its members from 0 upward without gaps.
Public Module enums
    ''' <summary>
    ''' ReadOnly, so these arrays can be assigned only in their declaration or in the module's
    ''' Shared constructor; the references cannot change after that, though the elements still can.
    ''' </summary>
    Public ReadOnly ComponentFrameForcesStrings() As String
    Public ReadOnly ComponentStressesStrings() As String
    Public ReadOnly ComponentShellStressesStrings() As String

    Public ReadOnly ComponentStrainsStrings() As String

    Public ReadOnly ComponentGeneralForcesStrings() As String
    Public ReadOnly ComponentSolidForcesStrings() As String
    Public ReadOnly ComponentNodeReactionStrings() As String
    Public ReadOnly ComponentAreaForcesStrings() As String
    Public ReadOnly ComponentFrameSubsoilStrings() As String

    Public Enum ComponentAdditionalDataEnum As Integer
        AsNodeData = 0
        AsElementData = 1
    End Enum
    'Attention must be added also in FEMDOM.vb GetPlotdataTH
    Public Enum ComponentFrameForcesEnum As Integer
        N = 0
        Vy = 1
        Vz = 2
        T = 3
        Myy = 4
        Mzz = 5
    End Enum
    ''' <summary>
    ''' Matches ComponentNodeVelAccEnum only up to z (4). At 5, this enum has xy while the other has
    ''' rxyz, so casting between them changes the meaning.
    ''' </summary>
    Public Enum ComponentNodeDispEnum As Integer
        none = 0
        xyz = 1
        x = 2
        y = 3
        z = 4
        xy = 5
        yz = 6
        zx = 7
        rxyz = 8
    End Enum

    Public Enum ComponentNodeReactionEnum As Integer
        Rx = 0
        Ry = 1
        Rz = 2
        Rrx = 3
        Rry = 4
        Rrz = 5
    End Enum

    Public Enum ComponentStressesEnum As Integer
        s11 = 0
        s22 = 1
        s12 = 2
        s13 = 3
        s23 = 4
        s33 = 5

        Mises = 6
        Principal1 = 7
        Principal2 = 8
        Principal3 = 9

    End Enum

    ''' <summary>
    ''' Members 0 to 9 carry the same numbers as ComponentStressesEnum (for example, Mises is 6 in
    ''' both), and the outer, inner and in-plane principal values add 10 to 17.
    ''' </summary>
    Public Enum ComponentShellStressesEnum As Integer
        s11 = 0
        s22 = 1
        s12 = 2
        s13 = 3
        s23 = 4
        s33 = 5

        Mises = 6
        Principal1 = 7
        Principal2 = 8
        Principal3 = 9
        '' added
        s11_Outer = 10
        s11_Inner = 11
        s22_Outer = 12
        s22_Inner = 13
        s12_Outer = 14
        s12_Inner = 15
        PlanePrincipal1 = 16
        PlanePrincipal2 = 17

    End Enum

    Public Enum ComponentSolidForcesEnum As Integer
        Fx = 0
        Fy = 1
        Fz = 2
    End Enum

    Public Enum ComponentGeneralForcesEnum As Integer
        Fx = 0
        Fy = 1
        Fz = 2
        Mxx = 3
        Myy = 4
        Mzz = 5
    End Enum

    Public Enum ComponentFrameSubsoilEnum As Integer
        y = 0
        z = 1
        soil = 2
    End Enum

    Public Enum ComponentStrainsEnum As Integer
        e11 = 0
        e22 = 1
        e12 = 2
        e13 = 3
        e23 = 4
        e33 = 5

        k11 = 6
        k22 = 7
        k12 = 8

    End Enum
    Public Enum ComponentNodeVelAccEnum As Integer
        none = 0
        xyz = 1
        x = 2
        y = 3
        z = 4
        rxyz = 5
    End Enum
    ''' <summary>
    ''' The order differs from the field order of AreaSoll: m11 is 3 here, while AreaSoll declares
    ''' f33, q13 and q23 before m11. mxWA and myWA (12 and 13) have no AreaSoll field of that name.
    ''' </summary>
    Public Enum ComponentAreaForcesEnum As Integer
        f11 = 0
        f22 = 1
        f12 = 2
        m11 = 3
        m22 = 4
        m12 = 5
        q13 = 6
        q23 = 7
        mxWAbot = 8
        myWAbot = 9
        mxWAtop = 10
        myWAtop = 11
        mxWA = 12
        myWA = 13

    End Enum

End Module
