' Shared import state and record types. The state includes three String-keyed reinforcement tables
' (beamarm to armatr, pilarm to armapil, platarm to platetr), the member list of susec records,
' and lookup dictionaries for load cases and for section and material names. It also declares the
' SeismoRebPatt enum. The aliases name ClipperLib's integer point, polygon and polygon-list types.
' Module fields have one copy shared by every caller and keep their contents between imports
' unless reset.
Imports DocumentFormat.OpenXml.ExtendedProperties
Imports ClipperLib
Imports SpreadsheetLight
Imports nfPoint = ClipperLib.IntPoint
Imports nfPoly = System.Collections.Generic.List(Of ClipperLib.IntPoint)
Imports nfPaths = System.Collections.Generic.List(Of System.Collections.Generic.List(Of ClipperLib.IntPoint))

Public Module Import

    ''' <summary>
    ''' A composite-format string with one placeholder, so String.Format(defaultStepString, 3)
    ''' returns "3" with no padding or surrounding text.
    ''' </summary>
    Public Const defaultStepString = "{0}"

    Public timeFormat As String

    ''' <summary>
    ''' Each susec carries num, sect and subsect integers plus a slabL string list, which is
    ''' Nothing until it is created.
    ''' </summary>
    Public member As List(Of susec)

    ''' <summary>
    ''' Keyed by String with the default case-sensitive comparer, so keys that differ only in
    ''' case are separate entries. Add with a key already present throws ArgumentException,
    ''' while the indexer overwrites the existing entry.
    ''' </summary>
    Public beamarm As Dictionary(Of String, armatr)
    Public pilarm As Dictionary(Of String, armapil)
    Public platarm As Dictionary(Of String, platetr)

    ''' <summary>
    ''' These auxiliary dictionaries and the strAux strings are Private, so only code inside
    ''' this module can read or change them.
    ''' </summary>
    Private dizAux1 As Dictionary(Of String, String)
    Private dizAux2 As Dictionary(Of String, String)

    Public ccxLoadCase As String

    Public dizScad As Dictionary(Of String, String)

    ''' <summary>
    ''' Unlike the other lookups here, dizScomb is keyed by Integer rather than String.
    ''' </summary>
    Public dizScomb As Dictionary(Of Integer, String)

    Public dizSc As Dictionary(Of String, String) '= sezione cad, sezione solutore
    Public dizMt As Dictionary(Of String, String) '= materiale cad, materiale solutore

    Public usePart As Boolean

    Private strAux1 As String
    Private strAux2 As String

    ''' <summary>
    ''' All three fields are String and start as Nothing.
    ''' </summary>
    Public Class ADAgroup
        Public name As String
        Public matSect As String
        Public elType As String
    End Class

    ''' <summary>
    ''' No member sets a value, so numbering starts at 0 and rises by one in declared order:
    ''' single_Pattern is 0, Top is 28 and OutOfPlane_Edges is 108, for 109 members. Inserting
    ''' or reordering members shifts every later value and changes the meaning of any stored
    ''' number. Casting an Integer outside 0 to 108 does not throw but yields an unnamed value.
    ''' Enum.Parse is case-sensitive by default, so "top" does not match Top.
    ''' </summary>
    Public Enum SeismoRebPatt
        single_Pattern
        left_right_sides
        corner
        corners
        top_bottom_sides
        peripheral
        ext_peripheral
        int_peripheral
        lower
        upper
        sides
        lower_Slab
        upper_Slab
        corner_1
        corner_2
        top_bottom_sides_1
        top_bottom_sides_2
        left_right_sides_1
        left_right_sides_2
        middle
        ext_corners
        ext_top_bottom_sides
        ext_left_right_sides
        int_corners
        int_top_bottom_sides
        int_left_right_sides
        external
        internal
        Top
        Base
        Webs
        sides_1
        sides_2
        side_1
        side_2
        ext_sides
        int_sides
        EDGE_1_corner
        EDGE_1_top_bottom_sides
        EDGE_1_left_right_sides
        EDGE_2_corner
        EDGE_2_top_bottom_sides
        EDGE_2_left_right_sides
        BACKSIDE_EDGE_1_corner
        BACKSIDE_EDGE_1_top_bottom_sides_1
        BACKSIDE_EDGE_1_left_right_sides_1
        BACKSIDE_EDGE_1_top_bottom_sides_2
        BACKSIDE_EDGE_1_left_right_sides_2
        BACKSIDE_EDGE_2_corner
        BACKSIDE_EDGE_2_top_bottom_sides_1
        BACKSIDE_EDGE_2_left_right_sides_1
        BACKSIDE_EDGE_2_top_bottom_sides_2
        BACKSIDE_EDGE_2_left_right_sides_2
        WEB_1_left_right_sides
        WEB_2_left_right_sides
        BACKSIDE_WEB_top_bottom_sides
        WEB_1_top_bottom_sides
        CENTRAL_REGION_corner
        CENTRAL_REGION_top_bottom_sides_1
        CENTRAL_REGION_left_right_sides_1
        CENTRAL_REGION_top_bottom_sides_2
        CENTRAL_REGION_left_right_sides_2
        flange_top_bottom_sides_1
        flange_top_bottom_sides_2
        flange_left_right_sides
        web_top_bottom_sides
        web_left_right_sides
        Rcorner_1
        Rcorner_2
        ext_top_bottom_sides_1
        ext_left_right_sides_1
        ext_top_bottom_sides_2
        ext_left_right_sides_2
        int_top_bottom_sides_1
        int_left_right_sides_1
        int_top_bottom_sides_2
        int_left_right_sides_2
        ext_flange_top_bottom_sides_1
        ext_flange_top_bottom_sides_2
        ext_flange_left_right_sides
        ext_web_top_bottom_sides
        ext_web_left_right_sides
        int_flange_top_bottom_sides_1
        int_flange_top_bottom_sides_2
        int_flange_left_right_sides
        int_web_top_bottom_sides
        int_web_left_right_sides
        ext_lower
        ext_upper
        int_lower
        int_upper
        bottom
        left_side
        right_side
        WEB_EDGE_1_corner
        WEB_EDGE_1_top_bottom_sides_1
        WEB_EDGE_1_left_right_sides_1
        WEB_EDGE_1_top_bottom_sides_2
        WEB_EDGE_1_left_right_sides_2
        WEB_EDGE_2_corner
        WEB_EDGE_2_top_bottom_sides_1
        WEB_EDGE_2_left_right_sides_1
        WEB_EDGE_2_top_bottom_sides_2
        WEB_EDGE_2_left_right_sides_2
        SIDE_1_MIDDLE_top_bottom_sides
        SIDE_2_MIDDLE_top_bottom_sides
        WEB_MIDDLE_left_right_sides
        InPlane_Edges
        OutOfPlane_Edges
    End Enum

    ''' <summary>
    ''' Every field is a number or a Boolean, so a new instance starts with all zeros and isWall
    ''' set to False.
    ''' </summary>
    Public Class armapil
        Public sect As Integer
        Public subsect As Integer
        Public flong As Integer
        Public fstaffeIJ As Integer
        Public fstaffeM As Integer
        Public top As Integer
        Public bot As Integer
        Public dx As Integer
        Public sx As Integer
        Public d0 As Double
        Public pstaffe As Double
        Public pwLong As Double
        Public LxWall As Double
        Public LyWall As Double
        Public IJbrY As Integer
        Public IJbrZ As Integer
        Public MbrY As Integer
        Public MbrZ As Integer
        Public fcrit As Integer
        Public ncrit As Integer
        Public pcrit As Double
        Public lc As Double
        Public hWall As Double
        Public isWall As Boolean
    End Class

    ''' <summary>
    ''' seza is an unsized array and stays Nothing until it is sized or assigned, and presente
    ''' starts as False.
    ''' </summary>
    Public Class armatr
        Public sect As Integer
        Public subsect As Integer
        Public fstaffe As Integer
        Public dtop As Double
        Public dbottom As Double
        Public Lx As Double
        Public Ly As Double
        Public D As Double
        Public seza() As sezarm
        Public presente As Boolean
    End Class

    ''' <summary>
    ''' flong, flong1, flong2 and layer are Integer, while stp, stpAdd and cover are Double.
    ''' name starts as Nothing.
    ''' </summary>
    Public Class platetr
        Public name As String
        Public flong As Integer
        Public stp As Double
        Public stpAdd As Double
        Public flong1 As Integer
        Public flong2 As Integer
        Public cover As Double
        Public layer As Integer
    End Class

    ''' <summary>
    ''' Only passost is Double; the other seven fields are Integer and start at zero.
    ''' </summary>
    Public Class sezarm
        Public top1 As Integer
        Public top2 As Integer
        Public bot1 As Integer
        Public bot2 As Integer
        Public ftop As Integer
        Public fbot As Integer
        Public brst As Integer
        Public passost As Double
    End Class

    Public Class susec
        Public num As Integer
        Public sect As Integer
        Public subsect As Integer
        Public slabL As List(Of String)
    End Class

End Module
