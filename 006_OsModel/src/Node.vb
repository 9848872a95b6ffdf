' A node's tag and coordinates, optional lumped masses per direction, and its boundary fixity
' flags.
Public Class Node

    Public tag As Integer
    Public X As Double
    Public Y As Double
    Public Z As Double

    Public ifMass As Boolean
    Public massX As Double
    Public massY As Double
    Public massZ As Double
    Public massRX As Double
    Public massRY As Double
    Public massRZ As Double
    Public ifBound As Boolean
    ''' <summary>
    ''' Not allocated here, so it stays Nothing until a caller sizes it.
    ''' </summary>
    Public fix() As Boolean
End Class
