' Declares the data types for a weighted graph search and for 2D curve and triangle geometry, plus
' the accessor for the application settings. A Map owns a list of sNode objects. Each sNode
' reaches its neighbours through Edge objects, which carry a length, a cost and one target node,
' and each sNode also keeps a running cost, a link to another node, a visited flag and a
' straight-line distance. SearchEngine pairs a Map with start and end nodes and holds the visit
' count, path length and path cost as outputs. The geometry module builds segments, triangles,
' edges, an index-keyed graph and least-squares holders on fileOps.PointDbl and nodo.
Imports System.Runtime.InteropServices
''' <summary>
''' Members of a Public Module, including nested classes, can be named inside the namespace without
''' the module prefix, so Map, sNode and Edge appear as plain type names elsewhere.
''' </summary>
Public Module AstarAlg

    ' Represent a Directed Graph connected by Edge objects
    Public Class Map
        ''' <summary>
        ''' The list holds references, so an sNode reached through another node's Edge is the same
        ''' object as the one in this list, and state set on one is seen by the other.
        ''' </summary>
        Public Property Nodes() As List(Of sNode)
            Get
                Return _Nodes
            End Get
            Set(ByVal value As List(Of sNode))
                _Nodes = value
            End Set
        End Property
        Private _Nodes As List(Of sNode)


        ''' <summary>
        ''' Stays Nothing until assigned, so callers cannot tell "no path found" from "not yet
        ''' searched" by this property alone.
        ''' </summary>
        Public Property ShortestPath() As List(Of sNode)
            Get
                Return _ShortestPath
            End Get
            Set(ByVal value As List(Of sNode))
                _ShortestPath = value
            End Set
        End Property
        Private _ShortestPath As List(Of sNode)

    End Class

    ' Represent a Single Node or Vertex
    Public Class sNode
        Public Property Point() As nodo
            Get
                Return _Point
            End Get
            Set(ByVal value As nodo)
                _Point = value
            End Set
        End Property
        Private _Point As nodo

        ''' <summary>
        ''' An Edge stores only its target node, so direction comes from which node's Connections
        ''' list holds it; a two-way link needs an Edge in both nodes' lists.
        ''' </summary>
        Public Property Connections() As List(Of Edge)
            Get
                Return _Connections
            End Get
            Set(ByVal value As List(Of Edge))
                _Connections = value
            End Set
        End Property
        Private _Connections As List(Of Edge)

        ''' <summary>
        ''' Nullable, so a node with no cost assigned reads Nothing rather than 0, which keeps it
        ''' apart from a start node whose cost really is 0.
        ''' </summary>
        Public Property MinCostToStart() As Double?
            Get
                Return _MinCostToStart
            End Get
            Set(ByVal value As Double?)
                _MinCostToStart = value
            End Set
        End Property
        Private _MinCostToStart As Double?

        ''' <summary>
        ''' Holds a reference to another sNode; repeatedly following this link from any node walks a
        ''' chain that ends where the link is Nothing.
        ''' </summary>
        Public Property NearestToStart() As sNode
            Get
                Return _NearestToStart
            End Get
            Set(ByVal value As sNode)
                _NearestToStart = value
            End Set
        End Property
        Private _NearestToStart As sNode

        ''' <summary>
        ''' Defaults to False, and nothing in these classes clears it, so nodes reused for a second
        ''' search keep the flag from the first unless it is reset.
        ''' </summary>
        Public Property Visited() As Boolean
            Get
                Return _Visited
            End Get
            Set(ByVal value As Boolean)
                _Visited = value
            End Set
        End Property
        Private _Visited As Boolean

        ''' <summary>
        ''' Stored on the node itself, so it holds the distance to only one end node at a time and
        ''' must be reassigned before searching toward another end.
        ''' </summary>
        Public Property StraightLineDistanceToEnd() As Double
            Get
                Return _StraightLineDistanceToEnd
            End Get
            Set(ByVal value As Double)
                _StraightLineDistanceToEnd = value
            End Set
        End Property
        Private _StraightLineDistanceToEnd As Double

    End Class

    ' Represent a Single Edge or link between Nodes in a Map
    Public Class Edge
        ''' <summary>
        ''' Length and Cost are kept apart, so an edge 10 long can still cost 25; the engine reports
        ''' both totals separately.
        ''' </summary>
        Public Property Length() As Double
            Get
                Return _Length
            End Get
            Set(ByVal value As Double)
                _Length = value
            End Set
        End Property
        Private _Length As Double

        Public Property Cost() As Double
            Get
                Return _Cost
            End Get
            Set(ByVal value As Double)
                _Cost = value
            End Set
        End Property
        Private _Cost As Double

        ''' <summary>
        ''' Defaults to Nothing; an edge left in this state has no target.
        ''' </summary>
        Public Property ConnectedNode() As sNode
            Get
                Return _ConnectedNode
            End Get
            Set(ByVal value As sNode)
                _ConnectedNode = value
            End Set
        End Property
        Private _ConnectedNode As sNode

    End Class

    ' The main A* Search or Pathing routine
    ' Inputs are a Map object, a start Node and an end Node
    ' Output is the Map with the ShortestPath property populated 
    ' with the sequential set of nodes that forms the shortest path
    ' from start to end
    Public Class SearchEngine

        ' Input Map with Bi-Directionally Graph of Nodes
        Public Property mmap() As Map
            Get
                Return _mmap
            End Get
            Set(ByVal value As Map)
                _mmap = value
            End Set
        End Property
        Private _mmap As Map

        ' Input start and end Nodes in Map
        Private Property start() As sNode
            Get
                Return _start
            End Get
            Set(ByVal value As sNode)
                _start = value
            End Set
        End Property
        Private _start As sNode

        ''' <summary>
        ''' Square brackets are needed because End is a reserved word in Visual Basic.
        ''' </summary>
        Private Property [end]() As sNode
            Get
                Return _end
            End Get
            Set(ByVal value As sNode)
                _end = value
            End Set
        End Property
        Private _end As sNode

        ' Output - number of times foreach is called through all Nodes in Graph
        Public Property NodeVisits() As Integer
            Get
                Return _NodeVisits
            End Get
            Set(ByVal value As Integer)
                _NodeVisits = value
            End Set
        End Property
        Private _NodeVisits As Integer

        ' Output - length of shortest path from start to end in ShortestPath()
        Public Property ShortestPathLength() As Double
            Get
                Return _ShortestPathLength
            End Get
            Set(ByVal value As Double)
                _ShortestPathLength = value
            End Set
        End Property
        Private _ShortestPathLength As Double


        ' Output - Cost of path from start to end in ShortestPath()
        Public Property ShortestPathCost() As Double
            Get
                Return _ShortestPathCost
            End Get
            Set(ByVal value As Double)
                _ShortestPathCost = value
            End Set
        End Property
        Private _ShortestPathCost As Double

    End Class

    ''' <summary>
    ''' ReadOnly fields can be assigned only in a constructor or initializer of this class; after
    ''' construction the references cannot change, though the map and set they point to can still be
    ''' changed.
    ''' </summary>
    Public Class ViciniFinder
        Private ReadOnly graphMap As Map
        Private ReadOnly visitedNodes As HashSet(Of sNode)
    End Class
End Module

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGenerated()> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "17.12.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        ''' <summary>
        ''' Synchronized wraps the instance so that access to setting values is serialised across
        ''' threads, and being Shared it is one object for the whole application.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    ''' <summary>
    ''' Guards the shutdown hook so AutoSaveSettings is attached to Shutdown only once.
    ''' </summary>
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        ' Saving depends on the application-level SaveMySettingsOnExit switch; when it is off,
        ' changed settings are not written at shutdown.
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get

#If _MyType = "WindowsForms" Then
               ' The check outside the lock avoids taking the lock on every access, and the repeat
               ' inside the lock stops two threads that both saw False from adding the handler
               ' twice, which would save twice at shutdown.
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGenerated()>  _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As My.MySettings
            Get
                ' Goes through Default, so the first read of My.Settings is also what attaches the
                ' auto-save handler in Windows Forms builds.
                Return My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

''' <summary>
''' Holds geometry and least-squares data types only; as a Module, its nested classes are reachable
''' without the CurveFunctions prefix.
''' </summary>
Public Module CurveFunctions

    ' A segment of a curve defined by its spatial points.
    Public Class Segment2D
        Public Property P1() As fileOps.PointDbl
            Get
                Return _P1
            End Get
            Set(ByVal value As fileOps.PointDbl)
                _P1 = value
            End Set
        End Property
        Private _P1 As fileOps.PointDbl

        Public Property P2() As fileOps.PointDbl
            Get
                Return _P2
            End Get
            Set(ByVal value As fileOps.PointDbl)
                _P2 = value
            End Set
        End Property
        Private _P2 As fileOps.PointDbl
        ''' <summary>
        ''' A public field, not a property, so it is Nothing until a caller assigns a list.
        ''' </summary>
        Public n As List(Of fileOps.PointDbl)

        Public Property T() As Double
            Get
                Return _T
            End Get
            Set(ByVal value As Double)
                _T = value
            End Set
        End Property
        Private _T As Double
    End Class

    ' Represents a triangle with its vertices and bounding edges.
    Public Class Triangle
        Public Property A() As fileOps.PointDbl
            Get
                Return _A
            End Get
            Set(ByVal value As fileOps.PointDbl)
                _A = value
            End Set
        End Property
        Private _A As fileOps.PointDbl

        Public Property B() As fileOps.PointDbl
            Get
                Return _B
            End Get
            Set(ByVal value As fileOps.PointDbl)
                _B = value
            End Set
        End Property
        Private _B As fileOps.PointDbl

        Public Property C() As fileOps.PointDbl
            Get
                Return _C
            End Get
            Set(ByVal value As fileOps.PointDbl)
                _C = value
            End Set
        End Property
        Private _C As fileOps.PointDbl
        ''' <summary>
        ''' Like Segment2D.n, a public field that stays Nothing until a caller assigns a list.
        ''' </summary>
        Public n As List(Of fileOps.PointDbl)
    End Class

    ' An edge connecting two points.
    Public Class Edge2D
        Public Property P1() As fileOps.PointDbl
            Get
                Return _P1
            End Get
            Set(ByVal value As fileOps.PointDbl)
                _P1 = value
            End Set
        End Property
        Private _P1 As fileOps.PointDbl

        Public Property P2() As fileOps.PointDbl
            Get
                Return _P2
            End Get
            Set(ByVal value As fileOps.PointDbl)
                _P2 = value
            End Set
        End Property
        Private _P2 As fileOps.PointDbl
    End Class


    ' Represents an edge in the graph, connecting two triangle indices.
    Public Class GraphEdge
        Public Property Node1() As Integer
            Get
                Return _Node1
            End Get
            Set(ByVal value As Integer)
                _Node1 = value
            End Set
        End Property
        Private _Node1 As Integer

        Public Property Node2() As Integer
            Get
                Return _Node2
            End Get
            Set(ByVal value As Integer)
                _Node2 = value
            End Set
        End Property
        Private _Node2 As Integer

        ''' <summary>
        ''' Dictionary(Of String, Object) compares keys case-sensitively by default, so "Weight" and
        ''' "weight" are separate entries, and values need a cast when read back.
        ''' </summary>
        Public Property Properties() As Dictionary(Of String, Object)
            Get
                Return _Properties
            End Get
            Set(ByVal value As Dictionary(Of String, Object))
                _Properties = value
            End Set
        End Property
        Private _Properties As Dictionary(Of String, Object)
    End Class

    ''' <summary>
    ''' A Structure, so assigning it or reading it from a list or property gives a copy; setting
    ''' Seg1 on that copy leaves the stored value unchanged, while the Tuple, array and lists inside
    ''' are still shared references.
    ''' </summary>
    Public Structure MidlineResult
        Public Property Seg1() As Integer
            Get
                Return _Seg1
            End Get
            Set(ByVal value As Integer)
                _Seg1 = value
            End Set
        End Property
        Private _Seg1 As Integer

        Public Property Seg2() As Integer
            Get
                Return _Seg2
            End Get
            Set(ByVal value As Integer)
                _Seg2 = value
            End Set
        End Property
        Private _Seg2 As Integer

        ''' <summary>
        ''' Tuple items are read-only, so changing the point means assigning a new Tuple(Of Double,
        ''' Double).
        ''' </summary>
        Public Property Intersection() As Tuple(Of Double, Double)
            Get
                Return _Intersection
            End Get
            Set(ByVal value As Tuple(Of Double, Double))
                _Intersection = value
            End Set
        End Property
        Private _Intersection As Tuple(Of Double, Double)

        Public Property MidlineSegment() As fileOps.PointDbl()
            Get
                Return _MidlineSegment
            End Get
            Set(ByVal value As fileOps.PointDbl())
                _MidlineSegment = value
            End Set
        End Property
        Private _MidlineSegment As fileOps.PointDbl()

        ''' <summary>
        ''' Each inner list is a separate object; it may be Nothing or of any length, since nothing
        ''' here sets a size.
        ''' </summary>
        Public Property BoundingVertices() As List(Of List(Of Integer))
            Get
                Return _BoundingVertices
            End Get
            Set(ByVal value As List(Of List(Of Integer)))
                _BoundingVertices = value
            End Set
        End Property
        Private _BoundingVertices As List(Of List(Of Integer))

        Public Property Distance() As Double
            Get
                Return _Distance
            End Get
            Set(ByVal value As Double)
                _Distance = value
            End Set
        End Property
        Private _Distance As Double
    End Structure

    Public Class Graph
        ''' <summary>
        ''' A HashSet ignores duplicates, so adding the same index twice keeps one entry.
        ''' </summary>
        Private nodes As HashSet(Of Integer)
        ''' <summary>
        ''' Tuple keys compare by value, so a new Tuple(1, 2) finds an existing entry, but (1, 2)
        ''' and (2, 1) are different keys; an undirected edge must be stored under one fixed order
        ''' or under both.
        ''' </summary>
        Private edges As Dictionary(Of Tuple(Of Integer, Integer), GraphEdge)
        ''' <summary>
        ''' Maps each node index to the edges touching it, so the same GraphEdge object can also sit
        ''' in the edges dictionary.
        ''' </summary>
        Private adjList As Dictionary(Of Integer, List(Of GraphEdge))
    End Class


    ''' <summary>
    ''' Worked case of the update formula: with (b, v) = 10, α_old = 2, (v, v) = 4 and β = 0.5,
    ''' α_new = (10 − 2·4) / (0.5·4) = 2 / 2 = 1. If β or (v, v) is 0, the Double division gives
    ''' Infinity or NaN instead of an error.
    ''' </summary>
    Public Class leastSquareHelper
        ' α_new is computed so that (B + β α_new, v) = 0 where B = (α_old v - b) and v = ∇φ.
        ' Thus α_new is:
        '   α_new = [ (b, v) – α_old (v, v) ] / (β (v, v))
        Private αold As Double()
        ''' <summary>
        ''' A class-level Dim is Private by default, the same as the fields declared with Private.
        ''' </summary>
        Dim ptsT As Dictionary(Of String, fileOps.PointDbl)
        Private cp() As nodo
        Private vp As nodo
    End Class

    ''' <summary>
    ''' Has the same layout as leastSquareHelper, but holds neighbour nodes as a List instead of
    ''' vectors.
    ''' </summary>
    Public Class leastSquareQuad
        Private aj_old As Double()
        Private b As List(Of nodo) ' Vector containing the neighbor nodes
        Private pnts As Dictionary(Of String, fileOps.PointDbl)
        Private nds() As nodo
        Private vp As nodo
    End Class

End Module
