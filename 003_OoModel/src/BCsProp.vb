' Holds per-node boundary data for six degrees of freedom: spring stiffness values with nonlinear
' options in sprProp, and fixed or free flags with extra Single values in restraint. Each class
' uses a default indexer that maps 1 to 6 onto its x, y, z, rx, ry and rz fields, so callers can
' loop over the degrees of freedom by number.
' properties of spring type restraintin the format of load table
<Serializable> _
Public Class sprProp
    Public ID As String
    ''' <summary>
    ''' Index 1 to 6 selects x to rz; any other index reads 0 and a set is silently ignored,
    ''' because the Select has no Case Else.
    ''' </summary>
    Default Public Overloads Property at(ByVal i As Integer) As Double
        Get
            Select Case i
                Case 1 : Return x
                Case 2 : Return y
                Case 3 : Return z
                Case 4 : Return rx
                Case 5 : Return ry
                Case 6 : Return rz
            End Select
        End Get
        Set(ByVal value As Double)
            Select Case i
                Case 1 : x = value
                Case 2 : y = value
                Case 3 : z = value
                Case 4 : rx = value
                Case 5 : ry = value
                Case 6 : rz = value
            End Select
        End Set
    End Property
    Public x As Double
    Public y As Double
    Public z As Double
    Public rx As Double
    Public ry As Double
    Public rz As Double
    Public numSvars As Integer
    Public jtype As Integer
    Public isSubsoil As Boolean
    Public beamWidth As Double
    Public WinkModulus As Double
    ''' <summary>
    ''' NLdofs and NLprops are separate arrays that nothing here keeps the same length; NLprops
    ''' elements are Object and need a cast when read.
    ''' </summary>
    Public NLdofs() As Integer 'nonlinear dofs and parameters
    Public NLprops() As Object 'nonlinear dofs and parameters
    Public local As Boolean 'local restraint axis
    Public isHinge As String
    Public macroelem As String
    Public lcs() As cosDir 'LCS
    ''' <summary>
    ''' Values are explicit integers, and Newtonsoft.Json writes enums as numbers by default, so
    ''' renumbering a member changes what stored data means.
    ''' </summary>
    Public Enum NLSpringProp
        Bilinear_Plastic = 0
        Trilinear_Plastic = 1
        Pivot_rule = 2
        Tomazevic_Lutman = 3
        Ring_shape = 4
        Slip_type = 5
        Dashpot = 6
        Unsymm_Slip_type = 7
        Gap = 8
        Hook = 9
        Bilinear_Unsymm = 10
        Tomazevic_Lutman_N = 11
        Ring_shape_N = 12
        Composite_Slip_N = 13
        MasonryMacro_N = 14
        AMD = 15
        VRM = 16
        AMD2 = 17
    End Enum
End Class

' restraint
<Serializable> _
Public Class restraint
    Public ID As String
    ''' <summary>
    ''' Same 1-to-6 mapping as sprProp; an index outside that range reads False and a set does
    ''' nothing.
    ''' </summary>
    Default Public Overloads Property atB(ByVal i As Integer) As Boolean
        Get
            Select Case i
                Case 1 : Return x
                Case 2 : Return y
                Case 3 : Return z
                Case 4 : Return rx
                Case 5 : Return ry
                Case 6 : Return rz
            End Select
        End Get
        Set(ByVal value As Boolean)
            Select Case i
                Case 1 : x = value
                Case 2 : y = value
                Case 3 : z = value
                Case 4 : rx = value
                Case 5 : ry = value
                Case 6 : rz = value
            End Select
        End Set
    End Property
    Public x As Boolean
    Public y As Boolean
    Public z As Boolean
    Public rx As Boolean
    Public ry As Boolean
    Public rz As Boolean
    ''' <summary>
    ''' These Single fields are not reachable through the indexer and must be set by name.
    ''' </summary>
    Public px As Single
    Public py As Single
    Public pz As Single
    Public prx As Single
    Public pry As Single
    Public prz As Single
    Public isPerc As Boolean
End Class
