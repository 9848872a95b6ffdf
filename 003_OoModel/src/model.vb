' Declares serializable data containers for a structural model and its analysis results; none of
' the classes has any behaviour of its own. modelXML groups both sides of an analysis: modelIn
' holds the input lists, and modelOut holds load cases plus one DataLoad per case, each made of
' OutStep records that carry per-step result sets. Records refer to each other by strings such as
' node num, sect and mat, not by object references, so renaming a record means updating every
' string that points to it. Newtonsoft.Json writes public fields by default, and every member here
' is a public field. The module-level fields in the modules are shared by all callers in the
' process.
Option Explicit On
Imports Newtonsoft.Json
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Math
Imports System.Text.RegularExpressions

<System.Diagnostics.DebuggerDisplay("Section ID={ID} Name={name} Type={Type}")>
<Serializable()>
Public Class section
    ''' <summary>
    ''' No explicit values are given, so unk is 0; a new section therefore starts as unk until Type
    ''' is set.
    ''' </summary>
    <Serializable()>
    Enum SectTypeEnum
        unk
        beam
        planar
    End Enum

    <Serializable()>
    Public Enum SectBeamEnum
        unk
        Rectangular
        Circular
        Cshape
        Tshape
        DoubleTShape
        Lshape
        Box
        Ring
        Double_L
        Double_C
        Omega
    End Enum
    Public ID As Integer
    Public name As String ' "R20*30"
    Public Lx As Double  ' Larghezza
    Public Ly As Double   ' Altezza
    Public Lix As Double   ' Larghezza interna
    Public Liy As Double   ' Altezza interna
    Public D As Double
    Public Di As Double
    ''' <summary>
    ''' Decimal, unlike the Double dimensions around it; betaOld uses the same type so the two can
    ''' be compared without conversion.
    ''' </summary>
    Public beta As Decimal
    Public tw As Double     ' Spessore anima
    Public tf1 As Double    ' Spessore flangia 1
    Public tf2 As Double    ' Spessore flangia 2
    Public rc As Double
    Public material As String
    ''' <summary>
    ''' Outlines are stored as single-precision PointF, so they carry less precision than the Double
    ''' dimension fields.
    ''' </summary>
    Public fillPoints As List(Of List(Of PointF))
    Public emptyPoints As List(Of List(Of PointF))

    Public code As String

    ''' <summary>
    ''' These section properties are stored values; nothing in this class recomputes them when Lx,
    ''' Ly or the thicknesses change.
    ''' </summary>
    Public Area As Double
    Public Sx As Double
    Public Sy As Double
    Public Jx As Double
    Public Jy As Double
    Public Jxy As Double
    Public Jxc As Double
    Public Jyc As Double
    Public Jxyc As Double
    Public Iw As Double
    Public Jt As Double
    Public xc As Double
    Public yc As Double
    Public shAreaX As Double
    Public shAreaY As Double

    Public ix As Double
    Public iy As Double
    Public WelY As Double
    Public WelX As Double
    Public WplY As Double
    Public WplX As Double

    Public fromLib As Boolean
    Public thickness As Double
    Public [Type] As SectTypeEnum
    Public BeamType As SectBeamEnum
    Public offset1 As Double
    Public offset2 As Double
    ''' <summary>
    ''' Each bar property lives in its own list, and nothing in this class keeps their lengths in
    ''' step.
    ''' </summary>
    Public fillNumbers As List(Of String)
    Public barsArea As List(Of Double)
    Public barsRectBase As List(Of Double)
    Public barsMaterial As List(Of String)
    Public barsX As List(Of Double)
    Public barsY As List(Of Double)
    Public barsType As List(Of Decimal)
    Public stirrupLegsNum As Int32
    Public stirrupLegsNumZ As Int32
    Public stirrupArea As Double
    Public stirrupSpac As Decimal
    Public stirrupMat As String
    Public col As Integer
    Public VerNames As List(Of String)
    Public VerValue As List(Of Decimal)
    Public AreaB As Boolean  ' per dimensionamento
    Public JxcB As Boolean  ' per dimensionamento
    Public JycB As Boolean  ' per dimensionamento
    Public JxycB As Boolean  ' per dimensionamento
    Public JtB As Boolean  ' per dimensionamento
    Public IwB As Boolean  ' per dimensionamento
    Public shAreaXB As Boolean  ' per dimensionamento
    Public shAreaYB As Boolean  ' per dimensionamento
    Public xcB As Boolean  ' per dimensionamento
    Public ycB As Boolean  ' per dimensionamento
    Public betaB As Boolean ' per dimensionamento
    Public betaOld As Decimal ' per dimensionamento
    Public fillMats As List(Of String)
    Public emptyMats As List(Of String)
    ''' <summary>
    ''' The same FrameSoll type is used for both fields.
    ''' </summary>
    Public frameSoll As FrameSoll
    Public frameSollServ As FrameSoll
    Public fireList As List(Of Integer)
    Public fillColors As List(Of Integer)
    Public layers As List(Of Double)
End Class


<Serializable()>
Public Class modelXML
    <Serializable()>
    <System.Diagnostics.DebuggerDisplay("x={X} y={Y} z={Z} num={num}")>
    Public Class nodo
        Public num As String
        Public X As Double
        Public Y As Double
        Public Z As Double
        Public nonStr As Boolean
        Public isJoint As Boolean
        Public lcs As cosDir()
    End Class
    <Serializable()>
    <System.Diagnostics.DebuggerDisplay("Elem {num} type={type} lun={lun} angle={angle}")>
    Public Class elem
        Public num As String
        ''' <summary>
        ''' Holds node num strings, not nodo objects.
        ''' </summary>
        Public n As List(Of String)
        Public lun As Double
        Public sect As String
        Public sect2 As String
        ''' <summary>
        ''' Inside modelXML the name elem resolves to this nested class, so the namespace-level type
        ''' must be written as OoModel.elem to reach its enum.
        ''' </summary>
        Public [type] As OoModel.elem.ElemTypeEnum
        Public mat As String
        Public angle As Double
        Public refNode As String
        Public groupE As String
        Public StrTypeE As String
        Public sprProp As String
        Public canBeMeshed As Boolean
        Public releases As List(Of restraint)
        Public hinges As List(Of Hinge)
        Public nIntPts As Int32
        Public elInSpace As Boolean
        Public isTruss As Boolean
        Public isPlaneStress As Boolean
        Public corot As Boolean
        Public intRule As QuadratureRule
        Public member As String
        Public macroElem As String
        Public isJoint As Boolean
        ''' <summary>
        ''' Qualified for the same reason as type: plain elem here would mean modelXML.elem.
        ''' </summary>
        Public macroEl As List(Of OoModel.elem.MacroElType)
        Public customPropName As List(Of String)
        Public customPropVals As List(Of String)
        Public offsetI As Double
        Public offsetJ As Double
        Public bars As List(Of OoModel.elem.eleRebar)
    End Class
    <Serializable()>
    Public Class generalMass
        Public massInZ As Boolean
        Public massInX As Boolean
        Public massInY As Boolean
        Public massLCs As List(Of String)
        Public massVals As List(Of Decimal)
        Public noMassUnder As Boolean
        Public noMassLevel As Double
    End Class
    <Serializable()>
    Public Class DataLoad
        Public LCname As String
        Public DataSet As List(Of OutStep)
        Public RsModes As List(Of Double)
        Public canDelete As Boolean
    End Class
    <Serializable()>
    Public Class modelOut
        Public name As String
        Public loadCases As List(Of LoadCase)
        Public results As List(Of DataLoad)
        Public DemandPoint As fileOps.PointDbl
        Public DemandTime As String
        Public doNotDeleteResults As Boolean
    End Class
    <Serializable()>
    Public Class modelIn
        Public name As String
        Public currentFile As String
        Public warnings As List(Of String)
        Public PCloading As List(Of String)
        Public version As Integer
        Public nodes As List(Of nodo)
        Public elems As List(Of elem)
        Public sects As List(Of section)
        Public members As List(Of Member)
        Public materials As List(Of material)
        Public matsDesign As List(Of material)
        Public constraints As List(Of constraint)
        Public TH As List(Of TimeSeries)
        Public restraints As List(Of restraint)
        Public units As Units
        Public groups As List(Of Groups)
        Public hinges As List(Of Hinge)
        Public nodalMasses As List(Of nodalMass)
        Public genMasses As generalMass
        Public sprProps As List(Of sprProp)
        Public loadCases As List(Of LoadCase)
        Public loading As List(Of LoadValue)
        Public autoSelfW As String
        Public dirSelfW As Integer
        Public floorLoads As List(Of floorLoad)
        Public floorPlanes As List(Of floorPlane)
        Public faceLoading As List(Of faceLoad)
        Public transoms As List(Of Member)
        Public unitsIn As String
        Public InitialTemp As Decimal
        Public hingesSettings As hingeSettings
        Public customDataKeys As List(Of String)
        Public customDataVals As List(Of String)
        Public comboCoe As comboCoeff
        Public colorDef As ElemColor
        Public views As List(Of storedView)
    End Class
    <Serializable()>
    Public Class OutStep
        Public time As String
        Public solls As List(Of FrameSollSet)
        Public disp As List(Of nodeSet)
        Public vel As List(Of nodeSet)
        Public acc As List(Of nodeSet)
        Public react As List(Of nodeSet)
        Public AreaSolls As List(Of AreaSollSet)
        Public TempSolls As List(Of AreaTempSet)
        Public AreaStress As List(Of AreaStressSet)
        Public AreaStrain As List(Of AreaStrainSet)
        Public SolidTemps As List(Of SolidTempSet)
        Public SolidStress As List(Of SolidStressSet)
        Public SolidStrain As List(Of SolidStrainSet)
        Public NodeSolls As List(Of AreaSoll)
        Public NodeStress As List(Of PointStress)
        Public NodeStrain As List(Of PointStrain)
        Public NodeTemps As List(Of PointTemp)
        ''' <summary>
        ''' A step holds one period and one partFactors/partMasses set, and the same kinds of data
        ''' also appear as lists in partFactorsList and partMassesList.
        ''' </summary>
        Public EigenPeriod As Double
        Public partFactors As nodeSet
        Public partMasses As nodeSet
        Public NodeData As List(Of NodeDataSet)
        Public ElementData As List(Of ElementDataSet)
        Public partFactorsList As List(Of nodeSet)
        Public partMassesList As List(Of nodeSet)

    End Class


End Class

''' <summary>
''' Rule_100_30 is 0, the value an unset field of this type takes.
''' </summary>
Public Enum seismicCombType
    Rule_100_30
    SRSS
End Enum

<Serializable()>
<System.Diagnostics.DebuggerDisplay("Node={ID} Auto={auto} x={x}")>
Public Class nodalMass
    Public ID As String
    Public auto As Boolean
    Public x As Double
    Public y As Double
    Public z As Double
    Public rx As Double
    Public ry As Double
    Public rz As Double
End Class

Public Module vector3tools

    ' Up vector is defined as Z axis point to +Z
    Public upV As nodo = New nodo(0.0#, 0.0#, 1.0#)

    <System.Diagnostics.DebuggerDisplay("x={X} y={Y} z={Z} w={W}")>
    Public Class nodo4
        Public X As Double
        Public Y As Double
        Public Z As Double
        Public W As Double
    End Class


End Module


Public Module polyUtil


    ''' <summary>
    ''' Module-level Dim fields are private to polyUtil and shared by every call in the process.
    ''' </summary>
    Dim axi() As fileOps.PointDbl
    Dim axj() As fileOps.PointDbl
    Dim axk As Long
    Dim axl As Long
    Dim axm As Boolean
    Dim axn As Double

End Module

Public Module polynomial
    ''' <summary>
    ''' Imports System.Math brings Math.PI and Math.E into scope; these module constants take
    ''' precedence over them inside polynomial.
    ''' </summary>
    Const PI As Double = 3.14159265358979
    Const E As Double = 2.71828182845905
    Dim sb As String

    ''' <summary>
    ''' With no As clause, each constant takes the Integer type of its literal.
    ''' </summary>
    Const MAXNUM = 1
    Const MAXDEG = 2
    Const TOO_LOW = 5
    Const TOO_HIGH = 6
    Const BAD_TYPE = 7
    Const MATH_ERROR = 8
    Const div0 = 16
    ''' <summary>
    ''' Shared scratch fields: two calls that both use them at the same time would overwrite each
    ''' other's values.
    ''' </summary>
    Dim work As Double
    Dim work2 As Double
    Dim work3 As Double
End Module

<Serializable()>
Public Class wall
    Public wid As Long
    Public div1 As Integer
    Public div2 As Integer
    Public len As Double
    Public hei As Double
    Public orig As nodo
    Public winData As List(Of window)
    Public thickness As Double
    Public mat As Long
    Public lcs As nodo()
    Public n1 As String
    Public n2 As String
    Public n3 As String
    Public n4 As String
    Public group As String
End Class


<Serializable()>
Public Class window
    ''' <summary>
    ''' Integer fields, unlike the Double len and hei of wall.
    ''' </summary>
    Public o1 As Integer
    Public o2 As Integer
    Public s1 As Integer
    Public s2 As Integer
End Class

<Serializable()>
Public Class storedView
    Public name As String
    Public c As cosDir
    Public t As cosDir
    Public p As cosDir
    Public u As cosDir
    Public scale As Single

End Class
