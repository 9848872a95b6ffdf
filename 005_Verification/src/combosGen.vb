' Load combination types with explicit values 0 to 6, where All = 6, and a class holding a name,
' combFact, psiPrinc and the flags isWind and isTerm.
Public Module combosGen

    Public Enum CombinationTypeEnum
        Fundamental = 0
        Characteristic = 1
        Frequent = 2
        Quasi_permanent = 3
        Serviceability = 4
        Seismic = 5
        All = 6
    End Enum

    Public Class combtype
        Public name As String
        Public combFact As Double
        Public psiPrinc As Double
        Public isWind As Boolean
        Public isTerm As Boolean
    End Class

End Module
