' Holds a cache of concrete check results, a dictionary from an input record to its result with an
' on switch and a tolerance, together with the enumeration of the stress-strain assumptions used
' to set up a cross-section.
Imports Verification.Material
Imports Verification.elementT.secDef
Imports System.Math

Public Module verCLS
    Public CAdict As Generic.Dictionary(Of verCLSclasses.checkCAinput, verCLSclasses.ResCA)
    Public activeCache As Boolean
    Public cacheTol As Double

    ''' <summary>
    '''  Initial stress-strain condiction
    ''' for Cross-section definictions
    '''  - in the mixed stress-strain model is Plastic
    '''  - in the initial stress-strain model : Thermal  by EC3-1.2, Temperature real Rebar
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum setCalc
        ''' <summary>
        ''' Values run from Plastic = 0 to ThermalElasticLimit = 5, and each non-thermal mode has a
        ''' Thermal counterpart.
        ''' </summary>
        Plastic
        Elastic
        ThermalPlastic
        ThermalElastic
        ElasticLimit
        ThermalElasticLimit
    End Enum

End Module
