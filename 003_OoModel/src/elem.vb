' Completes the element class with its Serializable attribute and debugger display, its
' element-type enum, the macro-element entry type and the rebar layout type that groups also use.
<System.Serializable>
<System.Diagnostics.DebuggerDisplay("Elem {num} type={type} lun={lun} angle={angle}")>
Partial Public Class elem
    ''' <summary>
    ''' tipo Elemento nella classe FEelements
    ''' </summary>
    <System.Serializable>
    Public Enum ElemTypeEnum As Integer
        unk = 0
        line = 1
        tria = 2
        quad = 3
        hexa = 4
        wedge = 5
        tetra = 6
        user = 10
        line3 = 20
        quad8 = 21
        hexa16 = 22
        hexa20 = 23
        tetra10 = 24
        tria6 = 25
        wedge15 = 26
        spring2nodes = 40

    End Enum
    <System.Serializable> Public Class MacroElType
        Public num As String
        Public type As ElemTypeEnum
        Public rotAngle As Double
        Public nSup As String
    End Class

    ''' <summary>
    ''' single bar data array for a given element
    ''' </summary>
    <System.Serializable>
    <System.Diagnostics.DebuggerDisplay("Rebar Linit={Linit} Lfin={Lfin} num={barsArea.Count}")>
    Partial Public Class eleRebar
        ''' <summary>
        ''' Linit and Lfin are Decimal, while bar coordinates and areas are Double lists.
        ''' </summary>
        Public Linit As Decimal
        Public Lfin As Decimal

        Public barsArea As List(Of Double)
        Public barsRectBase As List(Of Double)
        Public barsMaterial As List(Of String)

        Public barsX As List(Of Double)
        Public barsY As List(Of Double)
        Public barsType As List(Of Decimal)
        Public stirrupLegsNum As Integer
        Public stirrupLegsNumZ As Integer
        Public stirrupArea As Double
        Public stirrupSpac As Decimal
        Public stirrupMat As String
        Public VerNames As List(Of String)
        Public VerValue As List(Of Double)
    End Class

End Class
