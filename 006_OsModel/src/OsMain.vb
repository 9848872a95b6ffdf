' Root container of the model, gathering the dimension declaration, collections of nodes,
' elements, materials, constraints and named recorders, and the enums that recorders use to say
' what they record.
Public Class OsMain
    Public mdec As ModelDecl 'holds the model dimensions and freedoms
    ''' <summary>
    ''' The collections are keyed by tag, except recs and nodeAvg, which use string keys; none is
    ''' created here, so each is Nothing until a caller assigns one.
    ''' </summary>
    Public nodes As Dictionary(Of Integer, Node) 'holds all nodes in the model
    Public elements As Dictionary(Of Integer, Element) 'holds all elements in the model
    Public materials As Dictionary(Of Integer, String)
    Public constraints As Dictionary(Of Integer, String) 'holds the constraints
    Public recs As Dictionary(Of String, Recorder)
    Public nodeAvg As Dictionary(Of String, Integer)
    Public activeNodalRecovery As Boolean
    ''' <summary>
    ''' Values used by Recorder.NodeRespType.
    ''' </summary>
    Public Enum recResType
        displacements
        reactions
        eigenvectors
        accelerations
        forces
        globalforce
        localforce
        velocities
        ''' <summary>
        ''' Given 100 explicitly, so it stays apart from the other members, which take 0 through 7
        ''' in declaration order.
        ''' </summary>
        unk = 100
    End Enum
    ''' <summary>
    ''' Values used by Recorder.type.
    ''' </summary>
    Public Enum recType
        node
        element
    End Enum
    Public Class OSmacro
        Public num As Long
        Public n As List(Of String)
        Public hingePos As Integer
    End Class
End Class
