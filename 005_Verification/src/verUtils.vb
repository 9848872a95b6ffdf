' Holds shared constants, option enumerations and module-level fields for member verification.
' These cover station labels and indices along a member, choices of load-combination groups and
' check stations, built-in element groups, and lists of bar diameters. Most public fields are
' declared without a value, so they stay Nothing until assigned; savedL alone is created empty
' when the module loads.
Imports Octave
Imports OoMeL


Public Module verUtils


    Public Const nameI As String = "I"
    Public Const nameJ As String = "J"
    Public Const nameM As String = "M"
    ''' <summary>
    ''' Station indices rise from end I (1) through the middle M (3) to end J (5), with stIe and
    ''' stJe numbered between an end and the middle.
    ''' </summary>
    Public Const stI As Integer = 1
    Public Const stIe As Integer = 2
    Public Const stM As Integer = 3
    Public Const stJe As Integer = 4
    Public Const stJ As Integer = 5

    Public Enum checkCombos
        ALL
        ALL_COMBOS
        Strength_Combos
        Serviceability_Combos
        Serv_Combos_Charateristic
        Serv_Combos_Quasi_permanent
        Serv_Combos_Frequent
        Seismic_Combos
        Static_Ultimate_Combos
    End Enum
    Public Enum checkStations
        Use_5_stations
        Use_3_stations
        I_and_J_only
        I_only
        J_only
        M_only
        Only_1_4
        Only_3_4
        M_and_1_4_and_3_4
        Only_1_4_and_3_4
    End Enum

    Public Enum builtinGroups
        secondary_elements
        masonry_piers
        masonry_spandrels
        masonry_rigid
    End Enum


    Dim rms, rmu As Dictionary(Of String, String)
    Public builtinString() As String
    Public nameL4 As String 'L<sub>crit,y</sub>/4
    Public name3L4 As String '3xL<sub>crit,y</sub>/4
    Public unitDict As Dictionary(Of String, unitC)
    Public Const fireTag As String = "fireSect"
    Public Const fireCase As String = "thermal"
    Public Const redFactorC As String = "Red. factor in compression"
    Public isFloorPrf As String = "floorPrf?"

    Public rebarDiams As List(Of Integer)
    Public stirrDiams As List(Of Integer)
    Public savedL As New Dictionary(Of String, String)
End Module
