' Declares the analysis output container, the solver option set and the point types that carry
' shell and solid solutions. modelOut holds load cases and, under string keys, DataLoad result
' sets whose OutStep objects store AreaSoll, PointStress and PointStrain values. The point types
' tag themselves with NrmTypeEnum to tell shell from solid.
Imports Newtonsoft.Json
<Serializable> Partial Public Class modelOut
    Public name As String
    Public loadCases As Dictionary(Of String, LoadCase)
    Public results As Dictionary(Of String, DataLoad)
    ''' <summary>
    ''' Uses fileOps.PointDbl, which holds X and Y as Double plus a num string.
    ''' </summary>
    Public DemandPoint As fileOps.PointDbl
    Public DemandTime As String
    Public doNotDeleteResults As Boolean
End Class

<Serializable> Partial Public Class OOFEMopts
    Public reducedInt As Boolean
    Public beamShContr As Boolean
    Public Lc2Run As List(Of String)
    ''' <summary>
    ''' Decimal, so a tolerance entered as text keeps its exact base-10 value.
    ''' </summary>
    Public mergeTol As Decimal

    ''' <summary>separatore utilizzato per i valori testo</summary>
    Public valSep As String
    Public solverType As Integer
    Public curvStrainShell As Boolean
    Public defsStressBeams As Boolean
    Public compLink As Boolean
    Public baselineDegree As Integer
    Public saveStVars As Boolean
    Public fastEigenSolver As Boolean
End Class

''' <summary>
''' unk is 0, so a point whose type was never set reads as unk rather than as shell.
''' </summary>
<Serializable>
Public Enum NrmTypeEnum As Integer
    unk = 0
    shell = 1
    solid = 2
End Enum

''' <summary> Point Nodal Solution with position</summary> 
<Serializable> Partial Public Class AreaSoll
    Public ID As String
    Public f11 As Double
    Public f22 As Double
    Public f12 As Double
    Public f33 As Double
    Public q13 As Double
    Public q23 As Double
    Public m11 As Double
    Public m22 As Double
    Public m12 As Double
    Public m33 As Double
    Public m13 As Double
    Public m23 As Double
    ''' <summary>
    ''' The four WA moments are excluded from binary and JSON output, so a reloaded AreaSoll has all
    ''' four at 0, even though ComponentAreaForcesEnum still lists them.
    ''' </summary>
    <NonSerialized> <JsonIgnore> Public mxWAbot As Double
    <NonSerialized> <JsonIgnore> Public myWAbot As Double
    <NonSerialized> <JsonIgnore> Public mxWAtop As Double
    <NonSerialized> <JsonIgnore> Public myWAtop As Double
    Public read As Boolean
    Public npts As Integer
    Public type As NrmTypeEnum
End Class

<Serializable> Partial Public Class PointStress
    Public ID As String
    Public s11 As Double
    Public s22 As Double
    Public s12 As Double
    Public s13 As Double
    Public s23 As Double
    Public s33 As Double
    Public read As Boolean
    Public type As NrmTypeEnum
    Public npts As Integer
End Class
<Serializable> Partial Public Class PointStrain
    Public ID As String
    ''' <summary>
    ''' Holds e and k terms in one record. ComponentStrainsEnum names only e11 through k12, leaving
    ''' k33, k23 and k13 without an enum entry.
    ''' </summary>
    Public e11 As Double
    Public e22 As Double
    Public e12 As Double
    Public e13 As Double
    Public e23 As Double
    Public e33 As Double
    Public k11 As Double
    Public k22 As Double
    Public k12 As Double
    Public k33 As Double
    Public k23 As Double
    Public k13 As Double
    Public read As Boolean
    Public type As NrmTypeEnum
End Class

''' <summary>
''' Modified JadaMAtrix used to store Stress/Strains at niuoeral point
''' </summary>
Partial Public Class Matrixx
    Implements ICloneable
    ''' <summary>
    ''' rowCount and columnCount are stored apart from val, so nothing here ties them to val's
    ''' actual bounds; ICloneable.Clone returns Object, so callers cast the result back to Matrixx.
    ''' </summary>
    Private rowCount As Integer
    Private columnCount As Integer
    Public val(,) As Double
    Private rowStart As Integer
    Private columnStart As Integer

    Public Function Clone() As Object Implements ICloneable.Clone
        Dim m As Matrixx = CType(MemberwiseClone(), Matrixx)
        If val IsNot Nothing Then m.val = CType(val.Clone(), Double(,))
        Return m
    End Function
End Class
