' An element's type name, tag, connected node tags and beam section properties.
Public Class Element
    Public type As String
    Public tag As Long
    ''' <summary>
    ''' Not created here, so it is Nothing until a caller assigns a list.
    ''' </summary>
    Public n As List(Of Long)

    Public EBCEarea As Double
    Public EBCEyoung As Double
    Public EBCEshear As Double
    Public EBCEjtors As Double
    Public EBCEjzz As Double
    Public EBCEjyy As Double
    Public EBCEtransTag As Long
    Public EBCEmass As Double
    Public SMITsection As Long

End Class
