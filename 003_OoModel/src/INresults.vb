' Holds the results of one analysis step. OutStep keys each result family by a string identifier:
' frame results go into FrameSollSet, shell and solid results into per-element point sets, and
' node-level values and modal participation data sit beside them. The area and solid sets and
' nodalSoil are NonSerialized and JsonIgnore. A saved step therefore keeps frame results, nodal
' motion, reactions, node-level solutions and data sets, while those excluded collections are
' Nothing after loading.
Imports Newtonsoft.Json
<Serializable>
Public Class OutStep
    Public time As String
    Public solls As Dictionary(Of String, FrameSollSet)
    Public disp As Dictionary(Of String, nodeSet)
    Public vel As Dictionary(Of String, nodeSet)
    Public acc As Dictionary(Of String, nodeSet)
    Public react As Dictionary(Of String, nodeSet)
    ''' <summary>
    ''' Because none of the seven element-level area and solid collections is persisted, code
    ''' reading a loaded step gets Nothing in each of them.
    ''' </summary>
    <NonSerialized>
    <JsonIgnore>
    Public AreaSolls As Dictionary(Of String, AreaSollSet)
    <NonSerialized>
    <JsonIgnore>
    Public AreaTemps As Dictionary(Of String, AreaTempSet)
    <NonSerialized>
    <JsonIgnore>
    Public AreaStress As Dictionary(Of String, AreaStressSet)
    <NonSerialized>
    <JsonIgnore>
    Public AreaStrain As Dictionary(Of String, AreaStrainSet)
    <NonSerialized>
    <JsonIgnore>
    Public SolidTemps As Dictionary(Of String, SolidTempSet)
    <NonSerialized>
    <JsonIgnore>
    Public SolidStress As Dictionary(Of String, SolidStressSet)
    <NonSerialized>
    <JsonIgnore>
    Public SolidStrain As Dictionary(Of String, SolidStrainSet)
    ''' <summary>
    ''' Node-level solutions reuse the point types AreaSoll, PointStress, PointStrain and PointTemp
    ''' and, unlike the element sets above, are serialized.
    ''' </summary>
    Public NodeSolls As Dictionary(Of String, AreaSoll)
    Public NodeStress As Dictionary(Of String, PointStress)
    Public NodeStrain As Dictionary(Of String, PointStrain)
    Public NodeTemps As Dictionary(Of String, PointTemp)

    Public EigenPeriod As Double
    ''' <summary>
    ''' partFactors and partMasses hold one nodeSet each, while partFactorsList and partMassesList
    ''' hold lists of them; both forms are serialized.
    ''' </summary>
    Public partFactors As nodeSet
    Public partMasses As nodeSet
    Public NodeData As Dictionary(Of String, NodeDataSet)
    Public ElementData As Dictionary(Of String, ElementDataSet)
    Public partFactorsList As List(Of nodeSet)
    Public partMassesList As List(Of nodeSet)
    <NonSerialized>
    <JsonIgnore>
    Public nodalSoil As Dictionary(Of String, Double())
End Class

''' <summary>
''' Complete Forces, Stress, Strain and damage solutions for a 2/3d element
''' </summary>
<Serializable>
Public Class FrameSollSet
    Public ID As String
    ''' <summary>
    ''' Forces, displacements, stresses, strains and state variables are kept in separate lists
    ''' rather than in one record per point.
    ''' </summary>
    Public pts As List(Of FrameSoll)
    Public ptsDisp As List(Of FrameDisp)
    Public ptsStress As List(Of PointStress)
    Public ptsStrain As List(Of PointStrain)
    Public ptsSvars As List(Of Double)
    ''' <summary>
    ''' A nodeSet, the same type used for nodal displacements, here reused to hold hinge status.
    ''' </summary>
    Public hingeStatus As nodeSet
End Class
''' <summary>
''' Shell/solid solution Stress, starin dataset
''' </summary>
<Serializable>
Public Class AreaStressSet
    Public ID As String
    Public pts As List(Of PointStress)
    Public t As Double

End Class
<Serializable>
Public Class AreaStrainSet
    Public ID As String
    Public pts As List(Of PointStrain)
End Class

<Serializable>
Public Class AreaTempSet
    Public ID As String
    Public pts As List(Of PointTemp)

End Class
<Serializable>
Public Class AreaSollSet
    Public ID As String
    Public pts As List(Of AreaSoll)
End Class
''' <summary>
''' Stress dataset for solids
''' </summary>
<Serializable>
Public Class SolidStressSet
    Public ID As String
    Public pts As List(Of PointStress)
End Class
<Serializable>
Public Class SolidTempSet
    Public ID As String
    Public pts As List(Of PointTemp)
End Class
<Serializable>
Public Class SolidStrainSet
    Public ID As String
    Public pts As List(Of PointStrain)
End Class

''' <summary>
''' Dataset generico per i nodi (AsData)
''' </summary>
<Serializable>
Public Class NodeDataSet
    Public ID As String
    Public pts As List(Of Double)
    Public check As List(Of String)
    Public isChecking As Boolean
End Class
