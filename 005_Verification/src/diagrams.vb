' Beam results held in three dictionaries, each keyed by a Double and mapping to an array of
' Doubles.
Public Module diagrams

    Public Class beamOut
        Public ForceDict As Generic.Dictionary(Of Double, Double())
        Public DispDict As Generic.Dictionary(Of Double, Double())
        Public WinkDict As Generic.Dictionary(Of Double, Double())
End Class

End Module
