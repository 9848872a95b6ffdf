' Collects file-handling settings and helper types as module-level shared state: separator
' constants, formatting strings, numeric factors and flags, a cache of whole models by string key,
' and small types for 2D points, result-reading switches and key/value pairs.
Public Module fileOps
    Public strTerm As String
    Public endStep As String
    Public formato As String
    Public f2 As String
    Public tempTH As String
    Public penFact As Single
    Public hardenRed As Boolean
    Public Hlen As Single
    Public relFact As Decimal
    Public useSpr3D As Boolean
    Public useBarsID As Boolean
    ''' <summary>
    ''' These separators are Const, so their text is fixed into every caller at compile time.
    ''' </summary>
    Public Const sep As String = "»"
    Public Const hsep As String = "_@"
    Public Const msep As String = "^@"
    Public useAcc As Boolean
    Public accTag As String
    ''' <summary>
    ''' ReadOnly arrays: the references cannot change after the module's initialization, but their
    ''' elements can.
    ''' </summary>
    Public ReadOnly macroElTp() As Integer
    Public ReadOnly macroElNames() As String
    ''' <summary>
    ''' Holds whole modelIn objects per string key, so each entry keeps its full model in memory
    ''' while it is cached.
    ''' </summary>
    Public macroCache As Dictionary(Of String, modelIn)
    Public Const noShearK As String = "noShearK"
    Public RigFlMask() As Boolean
    Public fixedTol As Double
    Public thLs As String
    Private indexListA As List(Of Integer)
    Private indexListB As List(Of Integer)
    Private indexListC As List(Of Integer)
    Private indexListD As List(Of Integer)
    Private ReadOnly fixedText As String

    <Serializable>
    <System.Diagnostics.DebuggerDisplay("x={X} y={Y} num={num}")>
    Partial Public Class PointDbl
        Implements IComparable(Of PointDbl)
        ''' <summary>
        ''' Implementing IComparable(Of PointDbl) lets List.Sort and similar methods order these
        ''' points without a separate comparer.
        ''' </summary>
        Public X As Double
        Public Y As Double
        Public num As String

        ''' <summary>Orders points by X, then Y.</summary>
        Public Function CompareTo(other As PointDbl) As Integer Implements IComparable(Of PointDbl).CompareTo
            Dim c As Integer = X.CompareTo(other.X)
            If c = 0 Then c = Y.CompareTo(other.Y)
            Return c
        End Function
    End Class

    Public Class ResultVars
        Public Bdisp As Boolean
        Public Belems As Boolean
        ''' <summary>
        ''' Maps string keys to element types, using the enum nested in elem.
        ''' </summary>
        Public revMacro As Dictionary(Of String, elem.ElemTypeEnum)
        Public modal As Boolean
        Public rs As Boolean
        Public solids As Integer
        Public prevResult As Boolean
    End Class

    <Serializable>
    <System.Diagnostics.DebuggerDisplay("{key}, {value}")>
    Public Class dataPair
        ''' <summary>
        ''' Both halves are strings; TimeSeries.uData stores its extra data as a list of these
        ''' pairs.
        ''' </summary>
        Public key As String
        Public value As String
    End Class
End Module
